Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance232 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance233 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance234 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance235 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance236 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance237 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance238 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance239 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraLabel232
        '
        appearance193.TextHAlignAsString = "Left"
        appearance193.TextVAlignAsString = "Middle"
        Me.UltraLabel232.Appearance = appearance193
        Me.UltraLabel232.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel232.Name = "UltraLabel232"
        Me.UltraLabel232.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel232.TabIndex = 397
        Me.UltraLabel232.Text = " Материјал за чистење и одржување"
        '
        'UltraLabel134
        '
        appearance196.TextHAlignAsString = "Left"
        appearance196.TextVAlignAsString = "Middle"
        Me.UltraLabel134.Appearance = appearance196
        Me.UltraLabel134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel134.Location = New System.Drawing.Point(620, 528)
        Me.UltraLabel134.Name = "UltraLabel134"
        Me.UltraLabel134.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel134.TabIndex = 395
        Me.UltraLabel134.Text = "4222xx"
        '
        'UltraLabel135
        '
        appearance197.TextHAlignAsString = "Left"
        appearance197.TextVAlignAsString = "Middle"
        Me.UltraLabel135.Appearance = appearance197
        Me.UltraLabel135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel135.Location = New System.Drawing.Point(618, 346)
        Me.UltraLabel135.Name = "UltraLabel135"
        Me.UltraLabel135.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel135.TabIndex = 394
        Me.UltraLabel135.Text = "4141xx"
        '
        'UltraLabel136
        '
        appearance198.TextHAlignAsString = "Left"
        appearance198.TextVAlignAsString = "Middle"
        Me.UltraLabel136.Appearance = appearance198
        Me.UltraLabel136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel136.Location = New System.Drawing.Point(620, 502)
        Me.UltraLabel136.Name = "UltraLabel136"
        Me.UltraLabel136.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel136.TabIndex = 386
        Me.UltraLabel136.Text = "4221xx"
        '
        'UltraLabel137
        '
        appearance199.TextHAlignAsString = "Left"
        appearance199.TextVAlignAsString = "Middle"
        Me.UltraLabel137.Appearance = appearance199
        Me.UltraLabel137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel137.Location = New System.Drawing.Point(618, 320)
        Me.UltraLabel137.Name = "UltraLabel137"
        Me.UltraLabel137.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel137.TabIndex = 385
        Me.UltraLabel137.Text = "4140xx"
        '
        'UltraLabel138
        '
        appearance200.TextHAlignAsString = "Left"
        appearance200.TextVAlignAsString = "Middle"
        Me.UltraLabel138.Appearance = appearance200
        Me.UltraLabel138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel138.Location = New System.Drawing.Point(620, 476)
        Me.UltraLabel138.Name = "UltraLabel138"
        Me.UltraLabel138.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel138.TabIndex = 382
        Me.UltraLabel138.Text = "4220xx"
        '
        'UltraLabel139
        '
        appearance201.TextHAlignAsString = "Left"
        appearance201.TextVAlignAsString = "Middle"
        Me.UltraLabel139.Appearance = appearance201
        Me.UltraLabel139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel139.Location = New System.Drawing.Point(618, 294)
        Me.UltraLabel139.Name = "UltraLabel139"
        Me.UltraLabel139.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel139.TabIndex = 383
        Me.UltraLabel139.Text = "4121xx"
        '
        'UltraLabel140
        '
        appearance202.TextHAlignAsString = "Left"
        appearance202.TextVAlignAsString = "Middle"
        Me.UltraLabel140.Appearance = appearance202
        Me.UltraLabel140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel140.Location = New System.Drawing.Point(620, 450)
        Me.UltraLabel140.Name = "UltraLabel140"
        Me.UltraLabel140.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel140.TabIndex = 391
        Me.UltraLabel140.Text = "4209xx + 4219xx"
        '
        'UltraLabel141
        '
        appearance203.TextHAlignAsString = "Left"
        appearance203.TextVAlignAsString = "Middle"
        Me.UltraLabel141.Appearance = appearance203
        Me.UltraLabel141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel141.Location = New System.Drawing.Point(618, 268)
        Me.UltraLabel141.Name = "UltraLabel141"
        Me.UltraLabel141.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel141.TabIndex = 392
        Me.UltraLabel141.Text = "4120xx"
        '
        'UltraLabel142
        '
        appearance204.TextHAlignAsString = "Left"
        appearance204.TextVAlignAsString = "Middle"
        Me.UltraLabel142.Appearance = appearance204
        Me.UltraLabel142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel142.Location = New System.Drawing.Point(620, 424)
        Me.UltraLabel142.Name = "UltraLabel142"
        Me.UltraLabel142.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel142.TabIndex = 393
        Me.UltraLabel142.Text = "4161xx"
        '
        'UltraLabel143
        '
        appearance205.TextHAlignAsString = "Left"
        appearance205.TextVAlignAsString = "Middle"
        Me.UltraLabel143.Appearance = appearance205
        Me.UltraLabel143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel143.Location = New System.Drawing.Point(618, 242)
        Me.UltraLabel143.Name = "UltraLabel143"
        Me.UltraLabel143.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel143.TabIndex = 390
        Me.UltraLabel143.Text = "4111xx"
        '
        'UltraLabel144
        '
        appearance206.TextHAlignAsString = "Left"
        appearance206.TextVAlignAsString = "Middle"
        Me.UltraLabel144.Appearance = appearance206
        Me.UltraLabel144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel144.Location = New System.Drawing.Point(620, 398)
        Me.UltraLabel144.Name = "UltraLabel144"
        Me.UltraLabel144.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel144.TabIndex = 387
        Me.UltraLabel144.Text = "4160xx"
        '
        'UltraLabel145
        '
        appearance207.TextHAlignAsString = "Left"
        appearance207.TextVAlignAsString = "Middle"
        Me.UltraLabel145.Appearance = appearance207
        Me.UltraLabel145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel145.Location = New System.Drawing.Point(618, 216)
        Me.UltraLabel145.Name = "UltraLabel145"
        Me.UltraLabel145.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel145.TabIndex = 389
        Me.UltraLabel145.Text = "4110xx"
        '
        'UltraLabel146
        '
        appearance208.TextHAlignAsString = "Left"
        appearance208.TextVAlignAsString = "Middle"
        Me.UltraLabel146.Appearance = appearance208
        Me.UltraLabel146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel146.Location = New System.Drawing.Point(620, 372)
        Me.UltraLabel146.Name = "UltraLabel146"
        Me.UltraLabel146.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel146.TabIndex = 388
        Me.UltraLabel146.Text = "4142xx"
        '
        'UltraLabel147
        '
        appearance209.TextHAlignAsString = "Left"
        appearance209.TextVAlignAsString = "Middle"
        Me.UltraLabel147.Appearance = appearance209
        Me.UltraLabel147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel147.Location = New System.Drawing.Point(618, 190)
        Me.UltraLabel147.Name = "UltraLabel147"
        Me.UltraLabel147.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel147.TabIndex = 384
        Me.UltraLabel147.Text = "4101xx"
        '
        'UltraLabel148
        '
        appearance210.TextHAlignAsString = "Left"
        appearance210.TextVAlignAsString = "Middle"
        Me.UltraLabel148.Appearance = appearance210
        Me.UltraLabel148.Location = New System.Drawing.Point(8, 527)
        Me.UltraLabel148.Name = "UltraLabel148"
        Me.UltraLabel148.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel148.TabIndex = 381
        Me.UltraLabel148.Text = " Јубилејни награди"
        '
        'UltraLabel149
        '
        appearance211.TextHAlignAsString = "Left"
        appearance211.TextVAlignAsString = "Middle"
        Me.UltraLabel149.Appearance = appearance211
        Me.UltraLabel149.Location = New System.Drawing.Point(6, 345)
        Me.UltraLabel149.Name = "UltraLabel149"
        Me.UltraLabel149.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel149.TabIndex = 380
        Me.UltraLabel149.Text = " Наемнини за опрема"
        '
        'UltraLabel150
        '
        appearance212.TextHAlignAsString = "Left"
        appearance212.TextVAlignAsString = "Middle"
        Me.UltraLabel150.Appearance = appearance212
        Me.UltraLabel150.Location = New System.Drawing.Point(8, 501)
        Me.UltraLabel150.Name = "UltraLabel150"
        Me.UltraLabel150.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel150.TabIndex = 372
        Me.UltraLabel150.Text = " Еднократен надоместок во вид на испратнина заради трајно работно ангажирање под у" & _
            "слови утврдени со закон (< или = АОП 217 од БУ)"
        '
        'UltraLabel151
        '
        appearance213.TextHAlignAsString = "Left"
        appearance213.TextVAlignAsString = "Middle"
        Me.UltraLabel151.Appearance = appearance213
        Me.UltraLabel151.Location = New System.Drawing.Point(6, 319)
        Me.UltraLabel151.Name = "UltraLabel151"
        Me.UltraLabel151.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel151.TabIndex = 371
        Me.UltraLabel151.Text = " Наемнини за деловни простории во земјата  (< или = АОП 211 од БУ)"
        '
        'UltraLabel207
        '
        appearance214.TextHAlignAsString = "Left"
        appearance214.TextVAlignAsString = "Middle"
        Me.UltraLabel207.Appearance = appearance214
        Me.UltraLabel207.Location = New System.Drawing.Point(8, 475)
        Me.UltraLabel207.Name = "UltraLabel207"
        Me.UltraLabel207.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel207.TabIndex = 368
        Me.UltraLabel207.Text = " Надоместоци за отпремнина при заминување во пензија"
        '
        'UltraLabel208
        '
        appearance215.TextHAlignAsString = "Left"
        appearance215.TextVAlignAsString = "Middle"
        Me.UltraLabel208.Appearance = appearance215
        Me.UltraLabel208.Location = New System.Drawing.Point(6, 293)
        Me.UltraLabel208.Name = "UltraLabel208"
        Me.UltraLabel208.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel208.TabIndex = 369
        Me.UltraLabel208.Text = " Производствени и занаетчиски услуги (< или = АОП 211 од БУ"
        '
        'UltraLabel209
        '
        appearance216.TextHAlignAsString = "Left"
        appearance216.TextVAlignAsString = "Middle"
        Me.UltraLabel209.Appearance = appearance216
        Me.UltraLabel209.Location = New System.Drawing.Point(8, 449)
        Me.UltraLabel209.Name = "UltraLabel209"
        Me.UltraLabel209.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel209.TabIndex = 377
        Me.UltraLabel209.Text = " Вкалкулирани надомести за време на боледување "
        '
        'UltraLabel210
        '
        appearance217.TextHAlignAsString = "Left"
        appearance217.TextVAlignAsString = "Middle"
        Me.UltraLabel210.Appearance = appearance217
        Me.UltraLabel210.Location = New System.Drawing.Point(6, 267)
        Me.UltraLabel210.Name = "UltraLabel210"
        Me.UltraLabel210.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel210.TabIndex = 378
        Me.UltraLabel210.Text = " Надворешни услуги за изработка на производи (лон производство)"
        '
        'UltraLabel211
        '
        appearance218.TextHAlignAsString = "Left"
        appearance218.TextVAlignAsString = "Middle"
        Me.UltraLabel211.Appearance = appearance218
        Me.UltraLabel211.Location = New System.Drawing.Point(8, 423)
        Me.UltraLabel211.Name = "UltraLabel211"
        Me.UltraLabel211.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel211.TabIndex = 379
        Me.UltraLabel211.Text = " Трошоци за  развој"
        '
        'UltraLabel212
        '
        appearance219.TextHAlignAsString = "Left"
        appearance219.TextVAlignAsString = "Middle"
        Me.UltraLabel212.Appearance = appearance219
        Me.UltraLabel212.Location = New System.Drawing.Point(6, 241)
        Me.UltraLabel212.Name = "UltraLabel212"
        Me.UltraLabel212.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel212.TabIndex = 376
        Me.UltraLabel212.Text = " ПТТ услуги во странство"
        '
        'UltraLabel213
        '
        appearance220.TextHAlignAsString = "Left"
        appearance220.TextVAlignAsString = "Middle"
        Me.UltraLabel213.Appearance = appearance220
        Me.UltraLabel213.Location = New System.Drawing.Point(8, 397)
        Me.UltraLabel213.Name = "UltraLabel213"
        Me.UltraLabel213.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel213.TabIndex = 373
        Me.UltraLabel213.Text = " Трошоци за  истражување"
        '
        'UltraLabel214
        '
        appearance221.TextHAlignAsString = "Left"
        appearance221.TextVAlignAsString = "Middle"
        Me.UltraLabel214.Appearance = appearance221
        Me.UltraLabel214.Location = New System.Drawing.Point(6, 215)
        Me.UltraLabel214.Name = "UltraLabel214"
        Me.UltraLabel214.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel214.TabIndex = 375
        Me.UltraLabel214.Text = " ПТТ услуги во земјата"
        '
        'UltraLabel215
        '
        appearance222.TextHAlignAsString = "Left"
        appearance222.TextVAlignAsString = "Middle"
        Me.UltraLabel215.Appearance = appearance222
        Me.UltraLabel215.Location = New System.Drawing.Point(8, 371)
        Me.UltraLabel215.Name = "UltraLabel215"
        Me.UltraLabel215.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel215.TabIndex = 374
        Me.UltraLabel215.Text = " Наемнина за земјиште "
        '
        'UltraLabel216
        '
        appearance223.TextHAlignAsString = "Left"
        appearance223.TextVAlignAsString = "Middle"
        Me.UltraLabel216.Appearance = appearance223
        Me.UltraLabel216.Location = New System.Drawing.Point(6, 189)
        Me.UltraLabel216.Name = "UltraLabel216"
        Me.UltraLabel216.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel216.TabIndex = 370
        Me.UltraLabel216.Text = " Транспортни услуги во странство"
        '
        'pp743
        '
        Me.pp743.Location = New System.Drawing.Point(827, 528)
        Me.pp743.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp743.Name = "pp743"
        Me.pp743.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp743.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp743.Size = New System.Drawing.Size(152, 21)
        Me.pp743.TabIndex = 346
        '
        'pp742
        '
        Me.pp742.Location = New System.Drawing.Point(827, 501)
        Me.pp742.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp742.Name = "pp742"
        Me.pp742.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp742.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp742.Size = New System.Drawing.Size(152, 21)
        Me.pp742.TabIndex = 348
        '
        'pp741
        '
        Me.pp741.Location = New System.Drawing.Point(827, 476)
        Me.pp741.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp741.Name = "pp741"
        Me.pp741.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp741.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp741.Size = New System.Drawing.Size(152, 21)
        Me.pp741.TabIndex = 344
        '
        'UltraLabel790
        '
        appearance224.TextHAlignAsString = "Left"
        appearance224.TextVAlignAsString = "Middle"
        Me.UltraLabel790.Appearance = appearance224
        Me.UltraLabel790.Location = New System.Drawing.Point(784, 529)
        Me.UltraLabel790.Name = "UltraLabel790"
        Me.UltraLabel790.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel790.TabIndex = 342
        Me.UltraLabel790.Text = "743"
        '
        'UltraLabel828
        '
        appearance225.TextHAlignAsString = "Left"
        appearance225.TextVAlignAsString = "Middle"
        Me.UltraLabel828.Appearance = appearance225
        Me.UltraLabel828.Location = New System.Drawing.Point(784, 503)
        Me.UltraLabel828.Name = "UltraLabel828"
        Me.UltraLabel828.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel828.TabIndex = 340
        Me.UltraLabel828.Text = "742"
        '
        'UltraLabel841
        '
        appearance226.TextHAlignAsString = "Left"
        appearance226.TextVAlignAsString = "Middle"
        Me.UltraLabel841.Appearance = appearance226
        Me.UltraLabel841.Location = New System.Drawing.Point(784, 477)
        Me.UltraLabel841.Name = "UltraLabel841"
        Me.UltraLabel841.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel841.TabIndex = 338
        Me.UltraLabel841.Text = "741"
        '
        'pp740
        '
        Me.pp740.Location = New System.Drawing.Point(827, 449)
        Me.pp740.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp740.Name = "pp740"
        Me.pp740.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp740.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp740.Size = New System.Drawing.Size(152, 21)
        Me.pp740.TabIndex = 310
        '
        'pp735
        '
        Me.pp735.Location = New System.Drawing.Point(827, 319)
        Me.pp735.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp735.Name = "pp735"
        Me.pp735.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp735.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp735.Size = New System.Drawing.Size(152, 21)
        Me.pp735.TabIndex = 314
        '
        'pp739
        '
        Me.pp739.Location = New System.Drawing.Point(827, 422)
        Me.pp739.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp739.Name = "pp739"
        Me.pp739.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp739.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp739.Size = New System.Drawing.Size(152, 21)
        Me.pp739.TabIndex = 312
        '
        'pp734
        '
        Me.pp734.Location = New System.Drawing.Point(827, 292)
        Me.pp734.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp734.Name = "pp734"
        Me.pp734.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp734.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp734.Size = New System.Drawing.Size(152, 21)
        Me.pp734.TabIndex = 299
        '
        'pp738
        '
        Me.pp738.Location = New System.Drawing.Point(827, 397)
        Me.pp738.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp738.Name = "pp738"
        Me.pp738.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp738.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp738.Size = New System.Drawing.Size(152, 21)
        Me.pp738.TabIndex = 296
        '
        'pp733
        '
        Me.pp733.Location = New System.Drawing.Point(827, 267)
        Me.pp733.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp733.Name = "pp733"
        Me.pp733.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp733.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp733.Size = New System.Drawing.Size(152, 21)
        Me.pp733.TabIndex = 301
        '
        'pp737
        '
        Me.pp737.Location = New System.Drawing.Point(827, 371)
        Me.pp737.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp737.Name = "pp737"
        Me.pp737.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp737.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp737.Size = New System.Drawing.Size(152, 21)
        Me.pp737.TabIndex = 304
        '
        'pp732
        '
        Me.pp732.Location = New System.Drawing.Point(827, 241)
        Me.pp732.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp732.Name = "pp732"
        Me.pp732.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp732.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp732.Size = New System.Drawing.Size(152, 21)
        Me.pp732.TabIndex = 302
        '
        'pp736
        '
        Me.pp736.Location = New System.Drawing.Point(827, 345)
        Me.pp736.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp736.Name = "pp736"
        Me.pp736.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp736.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp736.Size = New System.Drawing.Size(152, 21)
        Me.pp736.TabIndex = 331
        '
        'pp731
        '
        Me.pp731.Location = New System.Drawing.Point(827, 215)
        Me.pp731.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp731.Name = "pp731"
        Me.pp731.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp731.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp731.Size = New System.Drawing.Size(152, 21)
        Me.pp731.TabIndex = 328
        '
        'pp730
        '
        Me.pp730.Location = New System.Drawing.Point(827, 189)
        Me.pp730.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp730.Name = "pp730"
        Me.pp730.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp730.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp730.Size = New System.Drawing.Size(152, 21)
        Me.pp730.TabIndex = 333
        '
        'pp729
        '
        Me.pp729.Location = New System.Drawing.Point(827, 163)
        Me.pp729.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp729.Name = "pp729"
        Me.pp729.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp729.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp729.Size = New System.Drawing.Size(152, 21)
        Me.pp729.TabIndex = 336
        '
        'pp728
        '
        Me.pp728.Location = New System.Drawing.Point(827, 137)
        Me.pp728.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp728.Name = "pp728"
        Me.pp728.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp728.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp728.Size = New System.Drawing.Size(152, 21)
        Me.pp728.TabIndex = 334
        '
        'pp727
        '
        Me.pp727.Location = New System.Drawing.Point(827, 111)
        Me.pp727.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp727.Name = "pp727"
        Me.pp727.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp727.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp727.Size = New System.Drawing.Size(152, 21)
        Me.pp727.TabIndex = 326
        '
        'pp726
        '
        Me.pp726.Location = New System.Drawing.Point(827, 85)
        Me.pp726.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp726.Name = "pp726"
        Me.pp726.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp726.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp726.Size = New System.Drawing.Size(152, 21)
        Me.pp726.TabIndex = 318
        '
        'pp725
        '
        Me.pp725.Location = New System.Drawing.Point(827, 59)
        Me.pp725.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp725.Name = "pp725"
        Me.pp725.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp725.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp725.Size = New System.Drawing.Size(152, 21)
        Me.pp725.TabIndex = 316
        '
        'pp724
        '
        Me.pp724.Location = New System.Drawing.Point(827, 33)
        Me.pp724.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp724.Name = "pp724"
        Me.pp724.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp724.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp724.Size = New System.Drawing.Size(152, 21)
        Me.pp724.TabIndex = 321
        '
        'pp723
        '
        Me.pp723.Location = New System.Drawing.Point(827, 7)
        Me.pp723.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp723.Name = "pp723"
        Me.pp723.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp723.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp723.Size = New System.Drawing.Size(152, 21)
        Me.pp723.TabIndex = 325
        '
        'UltraLabel792
        '
        appearance227.TextHAlignAsString = "Left"
        appearance227.TextVAlignAsString = "Middle"
        Me.UltraLabel792.Appearance = appearance227
        Me.UltraLabel792.Location = New System.Drawing.Point(784, 450)
        Me.UltraLabel792.Name = "UltraLabel792"
        Me.UltraLabel792.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel792.TabIndex = 294
        Me.UltraLabel792.Text = "740"
        '
        'UltraLabel794
        '
        appearance228.TextHAlignAsString = "Left"
        appearance228.TextVAlignAsString = "Middle"
        Me.UltraLabel794.Appearance = appearance228
        Me.UltraLabel794.Location = New System.Drawing.Point(786, 346)
        Me.UltraLabel794.Name = "UltraLabel794"
        Me.UltraLabel794.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel794.TabIndex = 293
        Me.UltraLabel794.Text = "736"
        '
        'UltraLabel796
        '
        appearance229.TextHAlignAsString = "Left"
        appearance229.TextVAlignAsString = "Middle"
        Me.UltraLabel796.Appearance = appearance229
        Me.UltraLabel796.Location = New System.Drawing.Point(784, 164)
        Me.UltraLabel796.Name = "UltraLabel796"
        Me.UltraLabel796.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel796.TabIndex = 292
        Me.UltraLabel796.Text = "729"
        '
        'UltraLabel798
        '
        appearance230.TextHAlignAsString = "Left"
        appearance230.TextVAlignAsString = "Middle"
        Me.UltraLabel798.Appearance = appearance230
        Me.UltraLabel798.Location = New System.Drawing.Point(784, 424)
        Me.UltraLabel798.Name = "UltraLabel798"
        Me.UltraLabel798.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel798.TabIndex = 263
        Me.UltraLabel798.Text = "739"
        '
        'UltraLabel800
        '
        appearance231.TextHAlignAsString = "Left"
        appearance231.TextVAlignAsString = "Middle"
        Me.UltraLabel800.Appearance = appearance231
        Me.UltraLabel800.Location = New System.Drawing.Point(786, 320)
        Me.UltraLabel800.Name = "UltraLabel800"
        Me.UltraLabel800.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel800.TabIndex = 265
        Me.UltraLabel800.Text = "735"
        '
        'UltraLabel802
        '
        appearance232.TextHAlignAsString = "Left"
        appearance232.TextVAlignAsString = "Middle"
        Me.UltraLabel802.Appearance = appearance232
        Me.UltraLabel802.Location = New System.Drawing.Point(784, 138)
        Me.UltraLabel802.Name = "UltraLabel802"
        Me.UltraLabel802.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel802.TabIndex = 267
        Me.UltraLabel802.Text = "728"
        '
        'UltraLabel804
        '
        appearance233.TextHAlignAsString = "Left"
        appearance233.TextVAlignAsString = "Middle"
        Me.UltraLabel804.Appearance = appearance233
        Me.UltraLabel804.Location = New System.Drawing.Point(784, 398)
        Me.UltraLabel804.Name = "UltraLabel804"
        Me.UltraLabel804.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel804.TabIndex = 261
        Me.UltraLabel804.Text = "738"
        '
        'UltraLabel806
        '
        appearance234.TextHAlignAsString = "Left"
        appearance234.TextVAlignAsString = "Middle"
        Me.UltraLabel806.Appearance = appearance234
        Me.UltraLabel806.Location = New System.Drawing.Point(786, 294)
        Me.UltraLabel806.Name = "UltraLabel806"
        Me.UltraLabel806.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel806.TabIndex = 255
        Me.UltraLabel806.Text = "734"
        '
        'UltraLabel808
        '
        appearance235.TextHAlignAsString = "Left"
        appearance235.TextVAlignAsString = "Middle"
        Me.UltraLabel808.Appearance = appearance235
        Me.UltraLabel808.Location = New System.Drawing.Point(784, 112)
        Me.UltraLabel808.Name = "UltraLabel808"
        Me.UltraLabel808.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel808.TabIndex = 257
        Me.UltraLabel808.Text = "727"
        '
        'UltraLabel810
        '
        appearance236.TextHAlignAsString = "Left"
        appearance236.TextVAlignAsString = "Middle"
        Me.UltraLabel810.Appearance = appearance236
        Me.UltraLabel810.Location = New System.Drawing.Point(784, 372)
        Me.UltraLabel810.Name = "UltraLabel810"
        Me.UltraLabel810.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel810.TabIndex = 259
        Me.UltraLabel810.Text = "737"
        '
        'UltraLabel812
        '
        appearance237.TextHAlignAsString = "Left"
        appearance237.TextVAlignAsString = "Middle"
        Me.UltraLabel812.Appearance = appearance237
        Me.UltraLabel812.Location = New System.Drawing.Point(786, 268)
        Me.UltraLabel812.Name = "UltraLabel812"
        Me.UltraLabel812.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel812.TabIndex = 269
        Me.UltraLabel812.Text = "733"
        '
        'UltraLabel814
        '
        appearance238.TextHAlignAsString = "Left"
        appearance238.TextVAlignAsString = "Middle"
        Me.UltraLabel814.Appearance = appearance238
        Me.UltraLabel814.Location = New System.Drawing.Point(784, 85)
        Me.UltraLabel814.Name = "UltraLabel814"
        Me.UltraLabel814.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel814.TabIndex = 279
        Me.UltraLabel814.Text = "726"
        '
        'UltraLabel815
        '
        appearance239.TextHAlignAsString = "Left"
        appearance239.TextVAlignAsString = "Middle"
        Me.UltraLabel815.Appearance = appearance239
    End Sub

End Class
