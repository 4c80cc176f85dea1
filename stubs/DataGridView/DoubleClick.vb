' Stand-in for DataGridView.CellContentDoubleClick where Mono 6.8 fails it: Mono's grid never
' raises that event, a double-click raises only CellDoubleClick; and on the current cell the
' first click begins an edit, so the second lands in the editor and no double-click is raised at
' all. Compiled into the program only off Windows (src/Evrevo.vbproj); each grid's CellDoubleClick,
' and an editor click within the double-click time of the edit's start, are handed on to the
' form's own, unchanged CellContentDoubleClick handler.
Partial Class frm_pesq_prod_welriza
    Private Sub dbg_pesq_produto_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dbg_pesq_produto.CellDoubleClick
        dbg_pesq_produto_CellContentDoubleClick(sender, e)
    End Sub

    Private Sub dbg_pesq_produto_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles dbg_pesq_produto.EditingControlShowing
        EditorDoubleClick.Watch(dbg_pesq_produto, e.Control, AddressOf dbg_pesq_produto_CellContentDoubleClick)
    End Sub
End Class

Partial Class frm_pesq_tp_cartao
    Private Sub dbg_pesquisa_tp_cartao_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dbg_pesquisa_tp_cartao.CellDoubleClick
        dbg_pesquisa_tp_cartao_CellContentDoubleClick(sender, e)
    End Sub

    Private Sub dbg_pesquisa_tp_cartao_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles dbg_pesquisa_tp_cartao.EditingControlShowing
        EditorDoubleClick.Watch(dbg_pesquisa_tp_cartao, e.Control, AddressOf dbg_pesquisa_tp_cartao_CellContentDoubleClick)
    End Sub
End Class

Friend Module EditorDoubleClick
    Private m_Grid As DataGridView
    Private m_Handler As DataGridViewCellEventHandler
    Private m_Shown As Integer

    Public Sub Watch(grid As DataGridView, editor As Control, handler As DataGridViewCellEventHandler)
        m_Grid = grid
        m_Handler = handler
        m_Shown = Environment.TickCount
        RemoveHandler editor.MouseDown, AddressOf Editor_MouseDown
        AddHandler editor.MouseDown, AddressOf Editor_MouseDown
    End Sub

    Private Sub Editor_MouseDown(sender As Object, e As MouseEventArgs)
        If Environment.TickCount - m_Shown < SystemInformation.DoubleClickTime Then
            m_Handler(m_Grid, New DataGridViewCellEventArgs(m_Grid.CurrentCell.ColumnIndex, m_Grid.CurrentCell.RowIndex))
        End If
    End Sub
End Module
