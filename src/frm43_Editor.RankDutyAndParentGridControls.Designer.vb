Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    Friend WithEvents pGolFun As System.Windows.Forms.Panel
    Friend WithEvents tGol9 As System.Windows.Forms.TextBox
    Friend WithEvents tGol11 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents cbGol2 As System.Windows.Forms.ComboBox
    Friend WithEvents pDGV0 As System.Windows.Forms.Panel
    Friend WithEvents pDGVtgstam As System.Windows.Forms.Panel
    Friend WithEvents DGVTgsTam As System.Windows.Forms.DataGridView
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents cbTgsTam0 As System.Windows.Forms.ComboBox
    Friend WithEvents tTgsTam0 As System.Windows.Forms.TextBox
    Friend WithEvents tTgsTam2 As System.Windows.Forms.TextBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents btTgsTam0 As System.Windows.Forms.Button
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents btTgsTam4 As System.Windows.Forms.Button
    Friend WithEvents btTgsTam3 As System.Windows.Forms.Button
    Friend WithEvents btTgsTam2 As System.Windows.Forms.Button
    Friend WithEvents btTgsTam1 As System.Windows.Forms.Button
    Friend WithEvents btnC1 As System.Windows.Forms.Button
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents tx50 As System.Windows.Forms.TextBox
    Friend WithEvents lblAktif As System.Windows.Forms.Label
    Friend WithEvents TabKeluarga As System.Windows.Forms.TabControl
    Friend WithEvents TabOrtu As System.Windows.Forms.TabPage
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents grdPar As System.Windows.Forms.DataGridView
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents btnPar2 As System.Windows.Forms.Button
    Friend WithEvents btnPar1 As System.Windows.Forms.Button
End Class
