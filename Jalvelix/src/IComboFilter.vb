Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Type-ahead filter for a drop-down combo: while the user types, the combo's rows are narrowed to
''' those whose column (the one the caller names, usually the shown EMRI column) holds the typed text.
''' Callers make one per combo after binding it and keep no reference; the combo's events keep it alive.
''' </summary>
Public Class IComboFilter

    Private ReadOnly m_Combo As UltraCombo
    Private ReadOnly m_Kolona As String
    Private m_Duke As Boolean

    Public Sub New(ByVal combo As UltraCombo, ByVal kolona As String)
        m_Combo = combo
        m_Kolona = kolona
        AddHandler m_Combo.TextChanged, AddressOf Combo_TextChanged
    End Sub

    Private Sub Combo_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        If m_Duke Then Return
        Dim tabela As DataTable = Tabela_e_Combos()
        If tabela Is Nothing OrElse Not tabela.Columns.Contains(m_Kolona) Then Return
        Dim filtri As String = ""
        If m_Combo.Text <> "" Then
            filtri = "[" & m_Kolona & "] LIKE '%" & m_Combo.Text.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]") & "%'"
        End If
        If tabela.DefaultView.RowFilter = filtri Then Return
        m_Duke = True
        Try
            tabela.DefaultView.RowFilter = filtri
            ' Binding again makes the combo read the narrowed rows.
            m_Combo.DataSource = m_Combo.DataSource
        Finally
            m_Duke = False
        End Try
    End Sub

    Private Function Tabela_e_Combos() As DataTable
        Dim ds As Object = m_Combo.DataSource
        If TypeOf ds Is DataTable Then Return DirectCast(ds, DataTable)
        If TypeOf ds Is DataView Then Return DirectCast(ds, DataView).Table
        If TypeOf ds Is DataSet Then
            Dim set1 As DataSet = DirectCast(ds, DataSet)
            If Not String.IsNullOrEmpty(m_Combo.DataMember) AndAlso set1.Tables.Contains(m_Combo.DataMember) Then Return set1.Tables(m_Combo.DataMember)
            If set1.Tables.Count > 0 Then Return set1.Tables(0)
        End If
        Return Nothing
    End Function

End Class
