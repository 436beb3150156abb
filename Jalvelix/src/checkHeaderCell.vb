' A DataGridView column header cell that draws a check box beside the header text. Paint records
' the glyph's position and size, OnMouseClick uses them to detect clicks on it, and isChecked
' copies the new state into every data row of the owning column.
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.CheckBoxState
Public Class checkHeaderCell
    Inherits DataGridViewColumnHeaderCell
    ''' <summary>
    ''' Glyph position relative to the cell, so it can be compared with mouse coordinates.
    ''' </summary>
    Dim l As Point
    Dim s As Size

    Protected Overrides Sub Paint(ByVal graphics As System.Drawing.Graphics, _
                     ByVal clipBounds As System.Drawing.Rectangle, _
                     ByVal cellBounds As System.Drawing.Rectangle, _
                     ByVal rowIndex As Integer, _
                     ByVal dataGridViewElementState As DataGridViewElementStates, _
                     ByVal value As Object, _
                     ByVal formattedValue As Object, _
                     ByVal errorText As String, _
                     ByVal cellStyle As DataGridViewCellStyle, _
                     ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, _
                     ByVal paintParts As DataGridViewPaintParts)
        ' Six leading spaces push the header text right, leaving room for the check box drawn at X
        ' + 6.
        Dim i As String = Space(6)
        MyBase.Paint(graphics, clipBounds, cellBounds, _
             rowIndex, dataGridViewElementState, i & value.ToString().Trim(), _
             i & formattedValue.ToString().Trim(), errorText, cellStyle, _
             advancedBorderStyle, paintParts)

        CheckBoxRenderer.DrawCheckBox(graphics, New Point(cellBounds.X + 6, 5), If(isChecked, CheckedNormal, UncheckedNormal))
        ' The glyph is drawn at grid Y = 5, so its cell-relative Y is 5 − cellBounds.Y. For
        ' example, with cellBounds.Y = 0 the stored point is (6, 5).
        l = New Point(6, 5 - cellBounds.Y)
        s = CheckBoxRenderer.GetGlyphSize(graphics, If(isChecked, CheckedNormal, UncheckedNormal))
    End Sub


    Dim _isChecked As Boolean
    Public Property isChecked() As Boolean
        Get
            Return _isChecked
        End Get
        Set(ByVal value As Boolean)
            _isChecked = value
            ' update datagridview content
            DataGridView.EndEdit()
            For i As Integer = 0 To DataGridView.Rows.Count - 1
                ' The new-row placeholder is skipped so that setting it does not create a real
                ' row.
                If DataGridView.Rows(i).IsNewRow Then Continue For
                DataGridView.Rows(i).Cells()(OwningColumn.Index).Value = value
            Next
        End Set
    End Property

    Protected Overrides Sub OnMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
        Dim rc As New Rectangle(l, s)
        If rc.Contains(e.Location) Then
            isChecked = Not isChecked
        End If
        MyBase.OnMouseClick(e)
    End Sub

End Class
