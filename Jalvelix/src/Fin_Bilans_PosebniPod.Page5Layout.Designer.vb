Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance232 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance233 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance234 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance235 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraLabel532.Location = New System.Drawing.Point(780, 384)
        Me.UltraLabel532.Name = "UltraLabel532"
        Me.UltraLabel532.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel532.TabIndex = 230
        Me.UltraLabel532.Text = "674"
        Appearance189.TextHAlignAsString = "Left"
        Appearance189.TextVAlignAsString = "Middle"
        Me.UltraLabel533.Appearance = Appearance189
        Me.UltraLabel533.Location = New System.Drawing.Point(6, 358)
        Me.UltraLabel533.Name = "UltraLabel533"
        Me.UltraLabel533.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel533.TabIndex = 228
        Me.UltraLabel533.Text = " Останати побарувања од физички лица трговци-поединци, занаетчии, земјоделци, са" & _
            "мостојни вршители на дејност и непрофитни организации во земјата"
        Appearance190.TextHAlignAsString = "Left"
        Appearance190.TextVAlignAsString = "Middle"
        Me.UltraLabel534.Appearance = Appearance190
        Me.UltraLabel534.Location = New System.Drawing.Point(778, 202)
        Me.UltraLabel534.Name = "UltraLabel534"
        Me.UltraLabel534.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel534.TabIndex = 229
        Me.UltraLabel534.Text = "667"
        Appearance191.TextHAlignAsString = "Left"
        Appearance191.TextVAlignAsString = "Middle"
        Me.UltraLabel535.Appearance = Appearance191
        Me.UltraLabel535.Location = New System.Drawing.Point(4, 176)
        Me.UltraLabel535.Name = "UltraLabel535"
        Me.UltraLabel535.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel535.TabIndex = 225
        Me.UltraLabel535.Text = " Впожувања во акции издадени од трговски друштва во приватна и државна сопственос" & _
            "т и јавни претпријатија, во земјата"
        Appearance192.TextHAlignAsString = "Left"
        Appearance192.TextVAlignAsString = "Middle"
        Me.UltraLabel536.Appearance = Appearance192
        Me.UltraLabel536.Location = New System.Drawing.Point(778, 462)
        Me.UltraLabel536.Name = "UltraLabel536"
        Me.UltraLabel536.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel536.TabIndex = 200
        Me.UltraLabel536.Text = "677"
        Appearance193.TextHAlignAsString = "Left"
        Appearance193.TextVAlignAsString = "Middle"
        Me.UltraLabel537.Appearance = Appearance193
        Me.UltraLabel537.Location = New System.Drawing.Point(4, 436)
        Me.UltraLabel537.Name = "UltraLabel537"
        Me.UltraLabel537.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel537.TabIndex = 199
        Me.UltraLabel537.Text = " Долгорочни обврски по заеми и кредити кон трговски дРуштва во приватна и државн" & _
            "а сопственост и јавни претпријатија во земјата"
        Appearance194.TextHAlignAsString = "Left"
        Appearance194.TextVAlignAsString = "Middle"
        Me.UltraLabel538.Appearance = Appearance194
        Me.UltraLabel538.Location = New System.Drawing.Point(780, 358)
        Me.UltraLabel538.Name = "UltraLabel538"
        Me.UltraLabel538.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel538.TabIndex = 202
        Me.UltraLabel538.Text = "673"
        Appearance195.TextHAlignAsString = "Left"
        Appearance195.TextVAlignAsString = "Middle"
        Me.UltraLabel539.Appearance = Appearance195
        Me.UltraLabel539.Location = New System.Drawing.Point(6, 332)
        Me.UltraLabel539.Name = "UltraLabel539"
        Me.UltraLabel539.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel539.TabIndex = 205
        Me.UltraLabel539.Text = " Останати побарувања од органи на законодавна, извршна и судска власт, ФПИОМ, ФЗО" & _
            "М, АВРМ, единици на локапна самоуправа и други правни лица финансирани од буџет" & _
            " "
        Appearance196.TextHAlignAsString = "Left"
        Appearance196.TextVAlignAsString = "Middle"
        Me.UltraLabel540.Appearance = Appearance196
        Me.UltraLabel540.Location = New System.Drawing.Point(778, 176)
        Me.UltraLabel540.Name = "UltraLabel540"
        Me.UltraLabel540.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel540.TabIndex = 204
        Me.UltraLabel540.Text = "666"
        Appearance197.TextHAlignAsString = "Left"
        Appearance197.TextVAlignAsString = "Middle"
        Me.UltraLabel541.Appearance = Appearance197
        Me.UltraLabel541.Location = New System.Drawing.Point(4, 150)
        Me.UltraLabel541.Name = "UltraLabel541"
        Me.UltraLabel541.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel541.TabIndex = 203
        Me.UltraLabel541.Text = " Долгорочни заеми и кредити дадени на физички лица, трговци-поединци, занаетчии," & _
            " земјоделци, самостојни вршители на дејност и непрофитни организации во земјата" & _
            ""
        Appearance198.TextHAlignAsString = "Left"
        Appearance198.TextVAlignAsString = "Middle"
        Me.UltraLabel542.Appearance = Appearance198
        Me.UltraLabel542.Location = New System.Drawing.Point(778, 436)
        Me.UltraLabel542.Name = "UltraLabel542"
        Me.UltraLabel542.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel542.TabIndex = 198
        Me.UltraLabel542.Text = "676"
        Appearance199.TextHAlignAsString = "Left"
        Appearance199.TextVAlignAsString = "Middle"
        Me.UltraLabel543.Appearance = Appearance199
        Me.UltraLabel543.Location = New System.Drawing.Point(4, 410)
        Me.UltraLabel543.Name = "UltraLabel543"
        Me.UltraLabel543.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel543.TabIndex = 193
        Me.UltraLabel543.Text = " Краткорочни обврски по заеми и кредити кон физички лица, трговци-поединци, зана" & _
            "етчии, земјоделци, самостојни вршители на дејност и непрофитни организации  во " & _
            "земјата"
        Appearance200.TextHAlignAsString = "Left"
        Appearance200.TextVAlignAsString = "Middle"
        Me.UltraLabel544.Appearance = Appearance200
        Me.UltraLabel544.Location = New System.Drawing.Point(780, 332)
        Me.UltraLabel544.Name = "UltraLabel544"
        Me.UltraLabel544.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel544.TabIndex = 192
        Me.UltraLabel544.Text = "672"
        Appearance201.TextHAlignAsString = "Left"
        Appearance201.TextVAlignAsString = "Middle"
        Me.UltraLabel545.Appearance = Appearance201
        Me.UltraLabel545.Location = New System.Drawing.Point(6, 306)
        Me.UltraLabel545.Name = "UltraLabel545"
        Me.UltraLabel545.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel545.TabIndex = 191
        Me.UltraLabel545.Text = " Останати побарувања од трговски друштва во приватна и државна сопственост и јавн" & _
            "и претпријатија, во земјата"
        Appearance202.TextHAlignAsString = "Left"
        Appearance202.TextVAlignAsString = "Middle"
        Me.UltraLabel546.Appearance = Appearance202
        Me.UltraLabel546.Location = New System.Drawing.Point(778, 150)
        Me.UltraLabel546.Name = "UltraLabel546"
        Me.UltraLabel546.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel546.TabIndex = 194
        Me.UltraLabel546.Text = "665"
        Appearance203.TextHAlignAsString = "Left"
        Appearance203.TextVAlignAsString = "Middle"
        Me.UltraLabel547.Appearance = Appearance203
        Me.UltraLabel547.Location = New System.Drawing.Point(4, 124)
        Me.UltraLabel547.Name = "UltraLabel547"
        Me.UltraLabel547.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel547.TabIndex = 197
        Me.UltraLabel547.Text = " Долгорочни заеми и кредити дадени на трговски друштва во приватна и државна соп" & _
            "ственост и јавни претпријатија, во земјата"
        Appearance204.TextHAlignAsString = "Left"
        Appearance204.TextVAlignAsString = "Middle"
        Me.UltraLabel548.Appearance = Appearance204
        Me.UltraLabel548.Location = New System.Drawing.Point(778, 410)
        Me.UltraLabel548.Name = "UltraLabel548"
        Me.UltraLabel548.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel548.TabIndex = 196
        Me.UltraLabel548.Text = "675"
        Appearance205.TextHAlignAsString = "Left"
        Appearance205.TextVAlignAsString = "Middle"
        Me.UltraLabel549.Appearance = Appearance205
        Me.UltraLabel549.Location = New System.Drawing.Point(4, 384)
        Me.UltraLabel549.Name = "UltraLabel549"
        Me.UltraLabel549.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel549.TabIndex = 195
        Me.UltraLabel549.Text = "  Краткорочни обврски по земи и кредити кон трговски друштва во приватна и д" & _
            "ржавна сопственост и јавни претпријатија, во емјата"
        Appearance206.TextHAlignAsString = "Left"
        Appearance206.TextVAlignAsString = "Middle"
        Me.UltraLabel550.Appearance = Appearance206
        Me.UltraLabel550.Location = New System.Drawing.Point(780, 306)
        Me.UltraLabel550.Name = "UltraLabel550"
        Me.UltraLabel550.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel550.TabIndex = 206
        Me.UltraLabel550.Text = "671"
        Appearance207.TextHAlignAsString = "Left"
        Appearance207.TextVAlignAsString = "Middle"
        Me.UltraLabel551.Appearance = Appearance207
        Me.UltraLabel551.Location = New System.Drawing.Point(6, 280)
        Me.UltraLabel551.Name = "UltraLabel551"
        Me.UltraLabel551.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel551.TabIndex = 217
        Me.UltraLabel551.Text = " Трговски кредити и аванси дадени на физички лица, трговци-поединци, занаетчии, " & _
            "земјоделци, самостојни вршители на дејност и непрофитни организации во земјата"
        Appearance208.TextHAlignAsString = "Left"
        Appearance208.TextVAlignAsString = "Middle"
        Me.UltraLabel552.Appearance = Appearance208
        Me.UltraLabel552.Location = New System.Drawing.Point(778, 123)
        Me.UltraLabel552.Name = "UltraLabel552"
        Me.UltraLabel552.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel552.TabIndex = 216
        Me.UltraLabel552.Text = "664"
        Appearance209.TextHAlignAsString = "Left"
        Appearance209.TextVAlignAsString = "Middle"
        Me.UltraLabel553.Appearance = Appearance209
        Me.UltraLabel553.Location = New System.Drawing.Point(778, 98)
        Me.UltraLabel553.Name = "UltraLabel553"
        Me.UltraLabel553.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel553.TabIndex = 215
        Me.UltraLabel553.Text = "663"
        Appearance210.TextHAlignAsString = "Left"
        Appearance210.TextVAlignAsString = "Middle"
        Me.UltraLabel554.Appearance = Appearance210
        Me.UltraLabel554.Location = New System.Drawing.Point(4, 98)
        Me.UltraLabel554.Name = "UltraLabel554"
        Me.UltraLabel554.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel554.TabIndex = 218
        Me.UltraLabel554.Text = "Краткорочни заеми и кредити дадени на физички лица, трговци-поединци, занаетчии," & _
            " земјоделци, самостојни вршители на дејност и непрофитни организации8 во земјата" & _
            ""
        Appearance211.TextHAlignAsString = "Left"
        Appearance211.TextVAlignAsString = "Middle"
        Me.UltraLabel555.Appearance = Appearance211
        Me.UltraLabel555.Location = New System.Drawing.Point(780, 280)
        Me.UltraLabel555.Name = "UltraLabel555"
        Me.UltraLabel555.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel555.TabIndex = 221
        Me.UltraLabel555.Text = "670"
        Appearance212.TextHAlignAsString = "Left"
        Appearance212.TextVAlignAsString = "Middle"
        Me.UltraLabel556.Appearance = Appearance212
        Me.UltraLabel556.Location = New System.Drawing.Point(6, 254)
        Me.UltraLabel556.Name = "UltraLabel556"
        Me.UltraLabel556.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel556.TabIndex = 220
        Me.UltraLabel556.Text = " Тровски кредити и аванси дадени на органи на законодавна, извршна и судска власт" & _
            ", ФПИОМ, ФЗОМ, АВРМ, единици на локапна самоуправа и други правни лица финанси" & _
            "рани од буџет."
        Appearance213.TextHAlignAsString = "Left"
        Appearance213.TextVAlignAsString = "Middle"
        Me.UltraLabel557.Appearance = Appearance213
        Me.UltraLabel557.Location = New System.Drawing.Point(778, 72)
        Me.UltraLabel557.Name = "UltraLabel557"
        Me.UltraLabel557.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel557.TabIndex = 219
        Me.UltraLabel557.Text = "662"
        Appearance214.TextHAlignAsString = "Left"
        Appearance214.TextVAlignAsString = "Middle"
        Me.UltraLabel558.Appearance = Appearance214
        Me.UltraLabel558.Location = New System.Drawing.Point(4, 72)
        Me.UltraLabel558.Name = "UltraLabel558"
        Me.UltraLabel558.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel558.TabIndex = 214
        Me.UltraLabel558.Text = "Краткорочни заеми и кредити дадени на трговски друштва во приватна и државна соп" & _
            "ственост и јавни претпријатија, во земјата"
        Appearance215.TextHAlignAsString = "Left"
        Appearance215.TextVAlignAsString = "Middle"
        Me.UltraLabel559.Appearance = Appearance215
        Me.UltraLabel559.Location = New System.Drawing.Point(780, 254)
        Me.UltraLabel559.Name = "UltraLabel559"
        Me.UltraLabel559.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel559.TabIndex = 209
        Me.UltraLabel559.Text = "669"
        Appearance216.TextHAlignAsString = "Left"
        Appearance216.TextVAlignAsString = "Middle"
        Me.UltraLabel560.Appearance = Appearance216
        Me.UltraLabel560.Location = New System.Drawing.Point(778, 46)
        Me.UltraLabel560.Name = "UltraLabel560"
        Me.UltraLabel560.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel560.TabIndex = 208
        Me.UltraLabel560.Text = "661"
        Appearance217.TextHAlignAsString = "Left"
        Appearance217.TextVAlignAsString = "Middle"
        Me.UltraLabel561.Appearance = Appearance217
        Me.UltraLabel561.Location = New System.Drawing.Point(6, 228)
        Me.UltraLabel561.Name = "UltraLabel561"
        Me.UltraLabel561.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel561.TabIndex = 207
        Me.UltraLabel561.Text = " Трговски кредити и аванси дадени на (во земјата), тровски друштва во приватна и " & _
            "државна сопственост и јавни претпријатија, во земјата"
        Appearance218.TextHAlignAsString = "Left"
        Appearance218.TextVAlignAsString = "Middle"
        Me.UltraLabel562.Appearance = Appearance218
        Me.UltraLabel562.Location = New System.Drawing.Point(780, 228)
        Me.UltraLabel562.Name = "UltraLabel562"
        Me.UltraLabel562.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel562.TabIndex = 210
        Me.UltraLabel562.Text = "668"
        Appearance219.TextHAlignAsString = "Left"
        Appearance219.TextVAlignAsString = "Middle"
        Me.UltraLabel563.Appearance = Appearance219
        Me.UltraLabel563.Location = New System.Drawing.Point(4, 46)
        Me.UltraLabel563.Name = "UltraLabel563"
        Me.UltraLabel563.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel563.TabIndex = 213
        Me.UltraLabel563.Text = " Подобрување на земјиштето"
        Appearance220.TextHAlignAsString = "Left"
        Appearance220.TextVAlignAsString = "Middle"
        Me.UltraLabel564.Appearance = Appearance220
        Me.UltraLabel564.Location = New System.Drawing.Point(778, 20)
        Me.UltraLabel564.Name = "UltraLabel564"
        Me.UltraLabel564.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel564.TabIndex = 212
        Me.UltraLabel564.Text = "660"
        Appearance221.TextHAlignAsString = "Left"
        Appearance221.TextVAlignAsString = "Middle"
        Me.UltraLabel565.Appearance = Appearance221
        Me.UltraLabel565.Location = New System.Drawing.Point(6, 202)
        Me.UltraLabel565.Name = "UltraLabel565"
        Me.UltraLabel565.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel565.TabIndex = 211
        Me.UltraLabel565.Text = " Впожувања во удели во трговски друштва во приватна и државна сопственост и јавни" & _
            " претпријатија, во земјата"
        Appearance222.TextHAlignAsString = "Left"
        Appearance222.TextVAlignAsString = "Middle"
        Me.UltraLabel566.Appearance = Appearance222
        Me.UltraLabel566.Location = New System.Drawing.Point(4, 20)
        Me.UltraLabel566.Name = "UltraLabel566"
        Me.UltraLabel566.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel566.TabIndex = 201
        Me.UltraLabel566.Text = " Вложувања во природни богатства во подготовка"
        '
        'UltraTabPageControl19
        '
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel87)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel88)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel89)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel90)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel91)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel92)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel93)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel94)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel95)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel279)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel277)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel275)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel273)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel271)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel269)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel267)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel263)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel100)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel96)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel97)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel99)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel101)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel102)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel103)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel104)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel105)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel106)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel107)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel249)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel278)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel276)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel274)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel272)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel270)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel268)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel265)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel256)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel98)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel251)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel253)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel255)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel261)
        Me.UltraTabPageControl19.Controls.Add(Me.pp701)
        Me.UltraTabPageControl19.Controls.Add(Me.pp700)
        Me.UltraTabPageControl19.Controls.Add(Me.pp699)
        Me.UltraTabPageControl19.Controls.Add(Me.pp694)
        Me.UltraTabPageControl19.Controls.Add(Me.pp698)
        Me.UltraTabPageControl19.Controls.Add(Me.pp693)
        Me.UltraTabPageControl19.Controls.Add(Me.pp697)
        Me.UltraTabPageControl19.Controls.Add(Me.pp692)
        Me.UltraTabPageControl19.Controls.Add(Me.pp696)
        Me.UltraTabPageControl19.Controls.Add(Me.pp691)
        Me.UltraTabPageControl19.Controls.Add(Me.pp695)
        Me.UltraTabPageControl19.Controls.Add(Me.pp690)
        Me.UltraTabPageControl19.Controls.Add(Me.pp689)
        Me.UltraTabPageControl19.Controls.Add(Me.pp688)
        Me.UltraTabPageControl19.Controls.Add(Me.pp687)
        Me.UltraTabPageControl19.Controls.Add(Me.pp686)
        Me.UltraTabPageControl19.Controls.Add(Me.pp685)
        Me.UltraTabPageControl19.Controls.Add(Me.pp684)
        Me.UltraTabPageControl19.Controls.Add(Me.pp683)
        Me.UltraTabPageControl19.Controls.Add(Me.pp682)
        Me.UltraTabPageControl19.Controls.Add(Me.pp681)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel568)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel570)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel572)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel574)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel576)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel578)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel580)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel582)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel584)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel586)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel588)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel590)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel592)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel594)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel595)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel597)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel599)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel601)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel602)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel604)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel606)
        Me.UltraTabPageControl19.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl19.Name = "UltraTabPageControl19"
        Me.UltraTabPageControl19.Size = New System.Drawing.Size(984, 582)
        '
        'UltraLabel87
        '
        Appearance223.TextHAlignAsString = "Left"
        Appearance223.TextVAlignAsString = "Middle"
        Me.UltraLabel87.Appearance = Appearance223
        Me.UltraLabel87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel87.Location = New System.Drawing.Point(620, 540)
        Me.UltraLabel87.Name = "UltraLabel87"
        Me.UltraLabel87.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel87.TabIndex = 301
        Me.UltraLabel87.Text = "762"
        '
        'UltraLabel88
        '
        Appearance224.TextHAlignAsString = "Left"
        Appearance224.TextVAlignAsString = "Middle"
        Me.UltraLabel88.Appearance = Appearance224
        Me.UltraLabel88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel88.Location = New System.Drawing.Point(618, 358)
        Me.UltraLabel88.Name = "UltraLabel88"
        Me.UltraLabel88.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel88.TabIndex = 300
        Me.UltraLabel88.Text = "7311xx + 7421xx"
        '
        'UltraLabel89
        '
        Appearance225.TextHAlignAsString = "Left"
        Appearance225.TextVAlignAsString = "Middle"
        Me.UltraLabel89.Appearance = Appearance225
        Me.UltraLabel89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel89.Location = New System.Drawing.Point(620, 514)
        Me.UltraLabel89.Name = "UltraLabel89"
        Me.UltraLabel89.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel89.TabIndex = 292
        Me.UltraLabel89.Text = "761"
        '
        'UltraLabel90
        '
        Appearance226.TextHAlignAsString = "Left"
        Appearance226.TextVAlignAsString = "Middle"
        Me.UltraLabel90.Appearance = Appearance226
        Me.UltraLabel90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel90.Location = New System.Drawing.Point(618, 332)
        Me.UltraLabel90.Name = "UltraLabel90"
        Me.UltraLabel90.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel90.TabIndex = 291
        Me.UltraLabel90.Text = "7310xx +7420xx"
        '
        'UltraLabel91
        '
        Appearance227.TextHAlignAsString = "Left"
        Appearance227.TextVAlignAsString = "Middle"
        Me.UltraLabel91.Appearance = Appearance227
        Me.UltraLabel91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel91.Location = New System.Drawing.Point(620, 488)
        Me.UltraLabel91.Name = "UltraLabel91"
        Me.UltraLabel91.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel91.TabIndex = 288
        Me.UltraLabel91.Text = "760"
        '
        'UltraLabel92
        '
        Appearance228.TextHAlignAsString = "Left"
        Appearance228.TextVAlignAsString = "Middle"
        Me.UltraLabel92.Appearance = Appearance228
        Me.UltraLabel92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel92.Location = New System.Drawing.Point(618, 306)
        Me.UltraLabel92.Name = "UltraLabel92"
        Me.UltraLabel92.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel92.TabIndex = 289
        Me.UltraLabel92.Text = "730 740 741"
        '
        'UltraLabel93
        '
        Appearance229.TextHAlignAsString = "Left"
        Appearance229.TextVAlignAsString = "Middle"
        Me.UltraLabel93.Appearance = Appearance229
        Me.UltraLabel93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel93.Location = New System.Drawing.Point(620, 462)
        Me.UltraLabel93.Name = "UltraLabel93"
        Me.UltraLabel93.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel93.TabIndex = 297
        Me.UltraLabel93.Text = "748"
        '
        'UltraLabel94
        '
        Appearance230.TextHAlignAsString = "Left"
        Appearance230.TextVAlignAsString = "Middle"
        Me.UltraLabel94.Appearance = Appearance230
        Me.UltraLabel94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel94.Location = New System.Drawing.Point(618, 280)
        Me.UltraLabel94.Name = "UltraLabel94"
        Me.UltraLabel94.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel94.TabIndex = 298
        Me.UltraLabel94.Text = "73002x + 74002x"
        '
        'UltraLabel95
        '
        Appearance231.TextHAlignAsString = "Left"
        Appearance231.TextVAlignAsString = "Middle"
        Me.UltraLabel95.Appearance = Appearance231
        Me.UltraLabel95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel95.Location = New System.Drawing.Point(620, 436)
        Me.UltraLabel95.Name = "UltraLabel95"
        Me.UltraLabel95.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel95.TabIndex = 299
        Me.UltraLabel95.Text = "7471xx"
        '
        'UltraLabel279
        '
        Appearance232.TextHAlignAsString = "Left"
        Appearance232.TextVAlignAsString = "Middle"
        Me.UltraLabel279.Appearance = Appearance232
        Me.UltraLabel279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel279.Location = New System.Drawing.Point(494, 22)
        Me.UltraLabel279.Name = "UltraLabel279"
        Me.UltraLabel279.Size = New System.Drawing.Size(282, 20)
        Me.UltraLabel279.TabIndex = 296
        Me.UltraLabel279.Text = "9003xx-9013xx"
        '
        'UltraLabel277
        '
        Appearance233.TextHAlignAsString = "Left"
        Appearance233.TextVAlignAsString = "Middle"
        Me.UltraLabel277.Appearance = Appearance233
        Me.UltraLabel277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel277.Location = New System.Drawing.Point(494, 46)
        Me.UltraLabel277.Name = "UltraLabel277"
        Me.UltraLabel277.Size = New System.Drawing.Size(282, 20)
        Me.UltraLabel277.TabIndex = 296
        Me.UltraLabel277.Text = "9004xx-9014xx"
        '
        'UltraLabel275
        '
        Appearance234.TextHAlignAsString = "Left"
        Appearance234.TextVAlignAsString = "Middle"
        Me.UltraLabel275.Appearance = Appearance234
        Me.UltraLabel275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel275.Location = New System.Drawing.Point(494, 72)
        Me.UltraLabel275.Name = "UltraLabel275"
        Me.UltraLabel275.Size = New System.Drawing.Size(282, 20)
        Me.UltraLabel275.TabIndex = 296
        Me.UltraLabel275.Text = "9005xx-9015xx"
        '
        'UltraLabel273
        '
        Appearance235.TextHAlignAsString = "Left"
        Appearance235.TextVAlignAsString = "Middle"
        Me.UltraLabel273.Appearance = Appearance235
        Me.UltraLabel273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel273.Location = New System.Drawing.Point(494, 98)
        Me.UltraLabel273.Name = "UltraLabel273"
        Me.UltraLabel273.Size = New System.Drawing.Size(282, 20)
        Me.UltraLabel273.TabIndex = 296
        Me.UltraLabel273.Text = "2100xx+2120xx+(220000->220699) + 2220xx+2240xx+2622xx+2800xx+2810xx+2820xx+2840xx" & _
            "+2160xx"
    End Sub

End Class
