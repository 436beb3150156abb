Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance232 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance233 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance234 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance235 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pp623.Location = New System.Drawing.Point(821, 97)
        Me.pp623.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp623.Name = "pp623"
        Me.pp623.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp623.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp623.Size = New System.Drawing.Size(152, 21)
        Me.pp623.TabIndex = 243
        Me.pp622.Location = New System.Drawing.Point(821, 71)
        Me.pp622.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp622.Name = "pp622"
        Me.pp622.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp622.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp622.Size = New System.Drawing.Size(152, 21)
        Me.pp622.TabIndex = 245
        Me.pp621.Location = New System.Drawing.Point(821, 45)
        Me.pp621.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp621.Name = "pp621"
        Me.pp621.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp621.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp621.Size = New System.Drawing.Size(152, 21)
        Me.pp621.TabIndex = 247
        Appearance137.TextHAlignAsString = "Left"
        Appearance137.TextVAlignAsString = "Middle"
        Me.UltraLabel441.Appearance = Appearance137
        Me.UltraLabel441.Location = New System.Drawing.Point(4, 542)
        Me.UltraLabel441.Name = "UltraLabel441"
        Me.UltraLabel441.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel441.TabIndex = 226
        Me.UltraLabel441.Text = " Набавна вредност на информациска и телекомуникациска опрема "
        Me.pp620.Location = New System.Drawing.Point(821, 20)
        Me.pp620.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp620.Name = "pp620"
        Me.pp620.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp620.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp620.Size = New System.Drawing.Size(152, 21)
        Me.pp620.TabIndex = 246
        Appearance138.TextHAlignAsString = "Left"
        Appearance138.TextVAlignAsString = "Middle"
        Me.UltraLabel442.Appearance = Appearance138
        Me.UltraLabel442.Location = New System.Drawing.Point(778, 541)
        Me.UltraLabel442.Name = "UltraLabel442"
        Me.UltraLabel442.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel442.TabIndex = 224
        Me.UltraLabel442.Text = "639"
        Appearance190.TextHAlignAsString = "Left"
        Appearance190.TextVAlignAsString = "Middle"
        Me.UltraLabel443.Appearance = Appearance190
        Me.UltraLabel443.Location = New System.Drawing.Point(4, 515)
        Me.UltraLabel443.Name = "UltraLabel443"
        Me.UltraLabel443.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel443.TabIndex = 222
        Me.UltraLabel443.Text = " Сегашна вредност на  објекти од нискоградба  "
        Appearance191.TextHAlignAsString = "Left"
        Appearance191.TextVAlignAsString = "Middle"
        Me.UltraLabel444.Appearance = Appearance191
        Me.UltraLabel444.Location = New System.Drawing.Point(778, 514)
        Me.UltraLabel444.Name = "UltraLabel444"
        Me.UltraLabel444.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel444.TabIndex = 223
        Me.UltraLabel444.Text = "638"
        Appearance192.TextHAlignAsString = "Left"
        Appearance192.TextVAlignAsString = "Middle"
        Me.UltraLabel445.Appearance = Appearance192
        Me.UltraLabel445.Location = New System.Drawing.Point(4, 488)
        Me.UltraLabel445.Name = "UltraLabel445"
        Me.UltraLabel445.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel445.TabIndex = 227
        Me.UltraLabel445.Text = " Акумулирана амортизација на објекти од нискоградба"
        Appearance193.TextHAlignAsString = "Left"
        Appearance193.TextVAlignAsString = "Middle"
        Me.UltraLabel446.Appearance = Appearance193
        Me.UltraLabel446.Location = New System.Drawing.Point(778, 488)
        Me.UltraLabel446.Name = "UltraLabel446"
        Me.UltraLabel446.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel446.TabIndex = 231
        Me.UltraLabel446.Text = "637"
        Appearance194.TextHAlignAsString = "Left"
        Appearance194.TextVAlignAsString = "Middle"
        Me.UltraLabel447.Appearance = Appearance194
        Me.UltraLabel447.Location = New System.Drawing.Point(4, 462)
        Me.UltraLabel447.Name = "UltraLabel447"
        Me.UltraLabel447.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel447.TabIndex = 232
        Me.UltraLabel447.Text = " Вредносно усогласување на објекти од нискоградба"
        Appearance195.TextHAlignAsString = "Left"
        Appearance195.TextVAlignAsString = "Middle"
        Me.UltraLabel448.Appearance = Appearance195
        Me.UltraLabel448.Location = New System.Drawing.Point(780, 384)
        Me.UltraLabel448.Name = "UltraLabel448"
        Me.UltraLabel448.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel448.TabIndex = 230
        Me.UltraLabel448.Text = "633"
        Appearance196.TextHAlignAsString = "Left"
        Appearance196.TextVAlignAsString = "Middle"
        Me.UltraLabel449.Appearance = Appearance196
        Me.UltraLabel449.Location = New System.Drawing.Point(6, 358)
        Me.UltraLabel449.Name = "UltraLabel449"
        Me.UltraLabel449.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel449.TabIndex = 228
        Me.UltraLabel449.Text = " Вредносно усогласување на административни и производни згради"
        Appearance197.TextHAlignAsString = "Left"
        Appearance197.TextVAlignAsString = "Middle"
        Me.UltraLabel451.Appearance = Appearance197
        Me.UltraLabel451.Location = New System.Drawing.Point(4, 176)
        Me.UltraLabel451.Name = "UltraLabel451"
        Me.UltraLabel451.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel451.TabIndex = 225
        Me.UltraLabel451.Text = " Шуми"
        Appearance198.TextHAlignAsString = "Left"
        Appearance198.TextVAlignAsString = "Middle"
        Me.UltraLabel452.Appearance = Appearance198
        Me.UltraLabel452.Location = New System.Drawing.Point(778, 462)
        Me.UltraLabel452.Name = "UltraLabel452"
        Me.UltraLabel452.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel452.TabIndex = 200
        Me.UltraLabel452.Text = "636"
        Appearance199.TextHAlignAsString = "Left"
        Appearance199.TextVAlignAsString = "Middle"
        Me.UltraLabel453.Appearance = Appearance199
        Me.UltraLabel453.Location = New System.Drawing.Point(4, 436)
        Me.UltraLabel453.Name = "UltraLabel453"
        Me.UltraLabel453.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel453.TabIndex = 199
        Me.UltraLabel453.Text = " Набавна вредност на  објекти од нискоградба "
        Appearance200.TextHAlignAsString = "Left"
        Appearance200.TextVAlignAsString = "Middle"
        Me.UltraLabel454.Appearance = Appearance200
        Me.UltraLabel454.Location = New System.Drawing.Point(780, 358)
        Me.UltraLabel454.Name = "UltraLabel454"
        Me.UltraLabel454.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel454.TabIndex = 202
        Me.UltraLabel454.Text = "632"
        Appearance201.TextHAlignAsString = "Left"
        Appearance201.TextVAlignAsString = "Middle"
        Me.UltraLabel455.Appearance = Appearance201
        Me.UltraLabel455.Location = New System.Drawing.Point(6, 332)
        Me.UltraLabel455.Name = "UltraLabel455"
        Me.UltraLabel455.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel455.TabIndex = 205
        Me.UltraLabel455.Text = " Набавна вредност на административни и производни згради"
        Appearance202.TextHAlignAsString = "Left"
        Appearance202.TextVAlignAsString = "Middle"
        Me.UltraLabel456.Appearance = Appearance202
        Me.UltraLabel456.Location = New System.Drawing.Point(778, 176)
        Me.UltraLabel456.Name = "UltraLabel456"
        Me.UltraLabel456.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel456.TabIndex = 204
        Me.UltraLabel456.Text = "626"
        Appearance203.TextHAlignAsString = "Left"
        Appearance203.TextVAlignAsString = "Middle"
        Me.UltraLabel457.Appearance = Appearance203
        Me.UltraLabel457.Location = New System.Drawing.Point(4, 150)
        Me.UltraLabel457.Name = "UltraLabel457"
        Me.UltraLabel457.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel457.TabIndex = 203
        Me.UltraLabel457.Text = " Земјишта"
        Appearance204.TextHAlignAsString = "Left"
        Appearance204.TextVAlignAsString = "Middle"
        Me.UltraLabel458.Appearance = Appearance204
        Me.UltraLabel458.Location = New System.Drawing.Point(778, 436)
        Me.UltraLabel458.Name = "UltraLabel458"
        Me.UltraLabel458.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel458.TabIndex = 198
        Me.UltraLabel458.Text = "635"
        Appearance205.TextHAlignAsString = "Left"
        Appearance205.TextVAlignAsString = "Middle"
        Me.UltraLabel459.Appearance = Appearance205
        Me.UltraLabel459.Location = New System.Drawing.Point(4, 410)
        Me.UltraLabel459.Name = "UltraLabel459"
        Me.UltraLabel459.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel459.TabIndex = 193
        Me.UltraLabel459.Text = " Сегашна вредност на административни и производни згради "
        Appearance206.TextHAlignAsString = "Left"
        Appearance206.TextVAlignAsString = "Middle"
        Me.UltraLabel460.Appearance = Appearance206
        Me.UltraLabel460.Location = New System.Drawing.Point(780, 332)
        Me.UltraLabel460.Name = "UltraLabel460"
        Me.UltraLabel460.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel460.TabIndex = 192
        Me.UltraLabel460.Text = "631"
        Appearance207.TextHAlignAsString = "Left"
        Appearance207.TextVAlignAsString = "Middle"
        Me.UltraLabel461.Appearance = Appearance207
        Me.UltraLabel461.Location = New System.Drawing.Point(6, 306)
        Me.UltraLabel461.Name = "UltraLabel461"
        Me.UltraLabel461.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel461.TabIndex = 191
        Me.UltraLabel461.Text = " Сегашна вредност на станови и станбени згради"
        Appearance208.TextHAlignAsString = "Left"
        Appearance208.TextVAlignAsString = "Middle"
        Me.UltraLabel462.Appearance = Appearance208
        Me.UltraLabel462.Location = New System.Drawing.Point(778, 150)
        Me.UltraLabel462.Name = "UltraLabel462"
        Me.UltraLabel462.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel462.TabIndex = 194
        Me.UltraLabel462.Text = "625"
        Appearance209.TextHAlignAsString = "Left"
        Appearance209.TextVAlignAsString = "Middle"
        Me.UltraLabel463.Appearance = Appearance209
        Me.UltraLabel463.Location = New System.Drawing.Point(4, 124)
        Me.UltraLabel463.Name = "UltraLabel463"
        Me.UltraLabel463.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel463.TabIndex = 197
        Me.UltraLabel463.Text = " Сегашна вредност на бази на податоци развиени за сопствена употреба"
        Appearance210.TextHAlignAsString = "Left"
        Appearance210.TextVAlignAsString = "Middle"
        Me.UltraLabel464.Appearance = Appearance210
        Me.UltraLabel464.Location = New System.Drawing.Point(778, 410)
        Me.UltraLabel464.Name = "UltraLabel464"
        Me.UltraLabel464.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel464.TabIndex = 196
        Me.UltraLabel464.Text = "634"
        Appearance211.TextHAlignAsString = "Left"
        Appearance211.TextVAlignAsString = "Middle"
        Me.UltraLabel465.Appearance = Appearance211
        Me.UltraLabel465.Location = New System.Drawing.Point(4, 384)
        Me.UltraLabel465.Name = "UltraLabel465"
        Me.UltraLabel465.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel465.TabIndex = 195
        Me.UltraLabel465.Text = " Акумулирана амортизација на административни и производни згради"
        Appearance212.TextHAlignAsString = "Left"
        Appearance212.TextVAlignAsString = "Middle"
        Me.UltraLabel466.Appearance = Appearance212
        Me.UltraLabel466.Location = New System.Drawing.Point(780, 306)
        Me.UltraLabel466.Name = "UltraLabel466"
        Me.UltraLabel466.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel466.TabIndex = 206
        Me.UltraLabel466.Text = "630"
        Appearance213.TextHAlignAsString = "Left"
        Appearance213.TextVAlignAsString = "Middle"
        Me.UltraLabel467.Appearance = Appearance213
        Me.UltraLabel467.Location = New System.Drawing.Point(6, 280)
        Me.UltraLabel467.Name = "UltraLabel467"
        Me.UltraLabel467.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel467.TabIndex = 217
        Me.UltraLabel467.Text = " Акумулирана амортизација на станови и станбени згради"
        Appearance214.TextHAlignAsString = "Left"
        Appearance214.TextVAlignAsString = "Middle"
        Me.UltraLabel468.Appearance = Appearance214
        Me.UltraLabel468.Location = New System.Drawing.Point(778, 123)
        Me.UltraLabel468.Name = "UltraLabel468"
        Me.UltraLabel468.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel468.TabIndex = 216
        Me.UltraLabel468.Text = "624"
        Appearance215.TextHAlignAsString = "Left"
        Appearance215.TextVAlignAsString = "Middle"
        Me.UltraLabel469.Appearance = Appearance215
        Me.UltraLabel469.Location = New System.Drawing.Point(778, 98)
        Me.UltraLabel469.Name = "UltraLabel469"
        Me.UltraLabel469.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel469.TabIndex = 215
        Me.UltraLabel469.Text = "623"
        Appearance216.TextHAlignAsString = "Left"
        Appearance216.TextVAlignAsString = "Middle"
        Me.UltraLabel470.Appearance = Appearance216
        Me.UltraLabel470.Location = New System.Drawing.Point(4, 98)
        Me.UltraLabel470.Name = "UltraLabel470"
        Me.UltraLabel470.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel470.TabIndex = 218
        Me.UltraLabel470.Text = " Акумулирана амортизација на бази на  податоци развиени за сопствена     "
        Appearance217.TextHAlignAsString = "Left"
        Appearance217.TextVAlignAsString = "Middle"
        Me.UltraLabel471.Appearance = Appearance217
        Me.UltraLabel471.Location = New System.Drawing.Point(780, 280)
        Me.UltraLabel471.Name = "UltraLabel471"
        Me.UltraLabel471.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel471.TabIndex = 221
        Me.UltraLabel471.Text = "629"
        Appearance218.TextHAlignAsString = "Left"
        Appearance218.TextVAlignAsString = "Middle"
        Me.UltraLabel472.Appearance = Appearance218
        Me.UltraLabel472.Location = New System.Drawing.Point(6, 254)
        Me.UltraLabel472.Name = "UltraLabel472"
        Me.UltraLabel472.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel472.TabIndex = 220
        Me.UltraLabel472.Text = " Вредносно усогласување на станови и станбени згради"
        Appearance219.TextHAlignAsString = "Left"
        Appearance219.TextVAlignAsString = "Middle"
        Me.UltraLabel473.Appearance = Appearance219
        Me.UltraLabel473.Location = New System.Drawing.Point(778, 72)
        Me.UltraLabel473.Name = "UltraLabel473"
        Me.UltraLabel473.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel473.TabIndex = 219
        Me.UltraLabel473.Text = "622"
        Appearance220.TextHAlignAsString = "Left"
        Appearance220.TextVAlignAsString = "Middle"
        Me.UltraLabel474.Appearance = Appearance220
        Me.UltraLabel474.Location = New System.Drawing.Point(4, 72)
        Me.UltraLabel474.Name = "UltraLabel474"
        Me.UltraLabel474.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel474.TabIndex = 214
        Me.UltraLabel474.Text = " Вредносно усогласување на бази на податоци развиени за сопствена употреба"
        Appearance221.TextHAlignAsString = "Left"
        Appearance221.TextVAlignAsString = "Middle"
        Me.UltraLabel475.Appearance = Appearance221
        Me.UltraLabel475.Location = New System.Drawing.Point(780, 254)
        Me.UltraLabel475.Name = "UltraLabel475"
        Me.UltraLabel475.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel475.TabIndex = 209
        Me.UltraLabel475.Text = "628"
        Appearance222.TextHAlignAsString = "Left"
        Appearance222.TextVAlignAsString = "Middle"
        Me.UltraLabel476.Appearance = Appearance222
        Me.UltraLabel476.Location = New System.Drawing.Point(778, 46)
        Me.UltraLabel476.Name = "UltraLabel476"
        Me.UltraLabel476.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel476.TabIndex = 208
        Me.UltraLabel476.Text = "621"
        Appearance223.TextHAlignAsString = "Left"
        Appearance223.TextVAlignAsString = "Middle"
        Me.UltraLabel477.Appearance = Appearance223
        Me.UltraLabel477.Location = New System.Drawing.Point(6, 228)
        Me.UltraLabel477.Name = "UltraLabel477"
        Me.UltraLabel477.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel477.TabIndex = 207
        Me.UltraLabel477.Text = " Набавна вредност на станови и станбени згради "
        Appearance224.TextHAlignAsString = "Left"
        Appearance224.TextVAlignAsString = "Middle"
        Me.UltraLabel478.Appearance = Appearance224
        Me.UltraLabel478.Location = New System.Drawing.Point(780, 228)
        Me.UltraLabel478.Name = "UltraLabel478"
        Me.UltraLabel478.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel478.TabIndex = 210
        Me.UltraLabel478.Text = "627"
        Appearance225.TextHAlignAsString = "Left"
        Appearance225.TextVAlignAsString = "Middle"
        Me.UltraLabel479.Appearance = Appearance225
        Me.UltraLabel479.Location = New System.Drawing.Point(4, 46)
        Me.UltraLabel479.Name = "UltraLabel479"
        Me.UltraLabel479.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel479.TabIndex = 213
        Me.UltraLabel479.Text = " Набавна вредност на бази на податоци    развиени за сопствена употреба"
        Appearance226.TextHAlignAsString = "Left"
        Appearance226.TextVAlignAsString = "Middle"
        Me.UltraLabel480.Appearance = Appearance226
        Me.UltraLabel480.Location = New System.Drawing.Point(778, 20)
        Me.UltraLabel480.Name = "UltraLabel480"
        Me.UltraLabel480.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel480.TabIndex = 212
        Me.UltraLabel480.Text = "620"
        Appearance227.TextHAlignAsString = "Left"
        Appearance227.TextVAlignAsString = "Middle"
        Me.UltraLabel482.Appearance = Appearance227
        Me.UltraLabel482.Location = New System.Drawing.Point(4, 20)
        Me.UltraLabel482.Name = "UltraLabel482"
        Me.UltraLabel482.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel482.TabIndex = 201
        Me.UltraLabel482.Text = " Сегашна вредност на набавени бази на   "
        '
        'UltraTabPageControl17
        '
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel45)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel46)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel47)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel48)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel49)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel52)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel53)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel54)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel55)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel56)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel59)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel60)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel62)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel63)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel64)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel65)
        Me.UltraTabPageControl17.Controls.Add(Me.pp659)
        Me.UltraTabPageControl17.Controls.Add(Me.pp658)
        Me.UltraTabPageControl17.Controls.Add(Me.pp657)
        Me.UltraTabPageControl17.Controls.Add(Me.pp653)
        Me.UltraTabPageControl17.Controls.Add(Me.pp656)
        Me.UltraTabPageControl17.Controls.Add(Me.pp652)
        Me.UltraTabPageControl17.Controls.Add(Me.pp651)
        Me.UltraTabPageControl17.Controls.Add(Me.pp655)
        Me.UltraTabPageControl17.Controls.Add(Me.pp650)
        Me.UltraTabPageControl17.Controls.Add(Me.pp654)
        Me.UltraTabPageControl17.Controls.Add(Me.pp649)
        Me.UltraTabPageControl17.Controls.Add(Me.pp648)
        Me.UltraTabPageControl17.Controls.Add(Me.pp647)
        Me.UltraTabPageControl17.Controls.Add(Me.pp646)
        Me.UltraTabPageControl17.Controls.Add(Me.pp645)
        Me.UltraTabPageControl17.Controls.Add(Me.pp644)
        Me.UltraTabPageControl17.Controls.Add(Me.pp643)
        Me.UltraTabPageControl17.Controls.Add(Me.pp642)
        Me.UltraTabPageControl17.Controls.Add(Me.pp641)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel483)
        Me.UltraTabPageControl17.Controls.Add(Me.pp640)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel484)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel485)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel486)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel487)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel488)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel489)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel490)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel491)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel492)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel493)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel494)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel496)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel497)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel498)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel499)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel501)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel502)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel503)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel504)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel505)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel506)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel507)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel508)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel509)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel510)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel511)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel512)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel513)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel514)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel515)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel516)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel517)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel518)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel519)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel520)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel521)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel522)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel523)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel524)
        Me.UltraTabPageControl17.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl17.Name = "UltraTabPageControl17"
        Me.UltraTabPageControl17.Size = New System.Drawing.Size(984, 582)
        Appearance228.TextHAlignAsString = "Left"
        Appearance228.TextVAlignAsString = "Middle"
        Me.UltraLabel45.Appearance = Appearance228
        Me.UltraLabel45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel45.Location = New System.Drawing.Point(620, 543)
        Me.UltraLabel45.Name = "UltraLabel45"
        Me.UltraLabel45.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel45.TabIndex = 271
        Me.UltraLabel45.Text = "0155xx"
        Appearance229.TextHAlignAsString = "Left"
        Appearance229.TextVAlignAsString = "Middle"
        Me.UltraLabel46.Appearance = Appearance229
        Me.UltraLabel46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel46.Location = New System.Drawing.Point(620, 516)
        Me.UltraLabel46.Name = "UltraLabel46"
        Me.UltraLabel46.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel46.TabIndex = 269
        Me.UltraLabel46.Text = "0154xx"
        Appearance230.TextHAlignAsString = "Left"
        Appearance230.TextVAlignAsString = "Middle"
        Me.UltraLabel47.Appearance = Appearance230
        Me.UltraLabel47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel47.Location = New System.Drawing.Point(620, 489)
        Me.UltraLabel47.Name = "UltraLabel47"
        Me.UltraLabel47.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel47.TabIndex = 272
        Me.UltraLabel47.Text = "0153xx"
        Appearance231.TextHAlignAsString = "Left"
        Appearance231.TextVAlignAsString = "Middle"
        Me.UltraLabel48.Appearance = Appearance231
        Me.UltraLabel48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel48.Location = New System.Drawing.Point(620, 463)
        Me.UltraLabel48.Name = "UltraLabel48"
        Me.UltraLabel48.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel48.TabIndex = 274
        Me.UltraLabel48.Text = "0152xx"
        Appearance232.TextHAlignAsString = "Left"
        Appearance232.TextVAlignAsString = "Middle"
        Me.UltraLabel49.Appearance = Appearance232
        Me.UltraLabel49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel49.Location = New System.Drawing.Point(622, 359)
        Me.UltraLabel49.Name = "UltraLabel49"
        Me.UltraLabel49.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel49.TabIndex = 273
        Me.UltraLabel49.Text = "0197xx"
        Appearance233.TextHAlignAsString = "Left"
        Appearance233.TextVAlignAsString = "Middle"
        Me.UltraLabel52.Appearance = Appearance233
        Me.UltraLabel52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel52.Location = New System.Drawing.Point(622, 333)
        Me.UltraLabel52.Name = "UltraLabel52"
        Me.UltraLabel52.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel52.TabIndex = 261
        Me.UltraLabel52.Text = "0187xx"
        Appearance234.TextHAlignAsString = "Left"
        Appearance234.TextVAlignAsString = "Middle"
        Me.UltraLabel53.Appearance = Appearance234
        Me.UltraLabel53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel53.Location = New System.Drawing.Point(620, 151)
        Me.UltraLabel53.Name = "UltraLabel53"
        Me.UltraLabel53.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel53.TabIndex = 260
        Me.UltraLabel53.Text = "0195xx"
        Appearance235.TextHAlignAsString = "Left"
        Appearance235.TextVAlignAsString = "Middle"
        Me.UltraLabel54.Appearance = Appearance235
        Me.UltraLabel54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel54.Location = New System.Drawing.Point(620, 411)
        Me.UltraLabel54.Name = "UltraLabel54"
        Me.UltraLabel54.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel54.TabIndex = 255
        Me.UltraLabel54.Text = "0151xx"

    End Sub

End Class
