Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PicL1 As System.Windows.Forms.PictureBox
    Friend WithEvents p0Disiplin As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PicL3 As System.Windows.Forms.PictureBox
    Friend WithEvents p0Keluarga As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PicL2 As System.Windows.Forms.PictureBox
    Friend WithEvents pJab1 As System.Windows.Forms.Panel
    Friend WithEvents DGVjab As System.Windows.Forms.DataGridView
    Friend WithEvents pJab0 As System.Windows.Forms.Panel
    Friend WithEvents btJab0 As System.Windows.Forms.Button
    Friend WithEvents lblJab As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents tJab0 As System.Windows.Forms.TextBox
    Friend WithEvents tJab8 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents dtJab0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tJab6 As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents tJab5 As System.Windows.Forms.TextBox
    Friend WithEvents tJab1 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
End Class
