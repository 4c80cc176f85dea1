Partial Class frm_abertura
    Inherits System.Windows.Forms.Form

    Friend WithEvents dt_abre_1 As Label
    Friend WithEvents dt_fecha_1 As Label
    Friend WithEvents dt_abre_2 As Label
    Friend WithEvents dt_fecha_2 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents bt_limpar As Button
    Friend WithEvents Label27 As Label
    Friend WithEvents lbl_casback_utilizado As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents lbl_turnos As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button8 As Button
    Friend WithEvents pct_whatsapp As PictureBox
    Friend WithEvents Label28 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents lbl_mensagem As Label
    Friend WithEvents lbl_horario_retira As Label
    Friend WithEvents lbl_as As Label
    Friend WithEvents lbl_pedidos_deste_cliente As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents txt_id_ncomanda As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Qtde As DataGridViewTextBoxColumn
    Friend WithEvents Produto As DataGridViewTextBoxColumn
    Friend WithEvents Valor As DataGridViewTextBoxColumn
    Friend WithEvents Codigo As DataGridViewTextBoxColumn
    Friend WithEvents ObservacaoProduto As DataGridViewTextBoxColumn
    Friend WithEvents Posicao As DataGridViewTextBoxColumn
    Friend WithEvents Button7 As Button
    Friend WithEvents LblFiltrar As Label
    Friend WithEvents CmbFiltrar As ComboBox
End Class
