''' <summary>
''' A new record in the lists kept in a grid bound to their table (VAT rates, article groups, colours, document kinds,
''' sales reps, cooperants, sub-customers, normatives, label scales, ObveLix's clients and buildings). Each list has a
''' Нов button that adds an empty row, with the table's defaults, to the table and puts the cursor in its first cell
''' that can be typed into; the form's save checks and writes it with the other rows. The grid's own row for a new
''' entry (AllowUserToAddRows) is off in these lists: entered under Mono, that row adds a second, empty row to the
''' table and what is typed into it never reaches the table (or the program ends in the grid's cell lookup).
''' </summary>
Module Mod_Kat_Nov_Red

    ''' <summary>Gives the list its Нов button, of the size of <paramref name="Pokraj"/> and left of it.</summary>
    Friend Sub Nov_Red_Kopce(ByVal DG As DataGridView, ByVal Pokraj As Button)
        DG.AllowUserToAddRows = False
        Dim Kopce As New Button With {.Text = "Нов", .Name = "btn_Nov", .Size = Pokraj.Size, .Anchor = Pokraj.Anchor,
                                      .Location = New Point(Pokraj.Left - Pokraj.Width - 20, Pokraj.Top)}
        AddHandler Kopce.Click, Sub() Nov_Red(DG)
        Pokraj.Parent.Controls.Add(Kopce)
    End Sub

    Friend Sub Nov_Red(ByVal DG As DataGridView)
        Dim DT As DataTable = CType(DG.DataSource, DataTable)
        Dim R As DataRow = DT.NewRow()
        DT.Rows.Add(R)
        Dim Red As DataGridViewRow = DG.Rows.Cast(Of DataGridViewRow).First(Function(x) CType(x.DataBoundItem, DataRowView).Row Is R)
        Dim Kol As DataGridViewColumn = DG.Columns.Cast(Of DataGridViewColumn).Where(Function(x) x.Visible AndAlso Not x.ReadOnly).OrderBy(Function(x) x.DisplayIndex).First()
        DG.CurrentCell = Red.Cells(Kol.Index)
        DG.Focus()
    End Sub

End Module
