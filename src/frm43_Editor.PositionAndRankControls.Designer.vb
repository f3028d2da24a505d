Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    Friend WithEvents btJab4 As System.Windows.Forms.Button
    Friend WithEvents btJab3 As System.Windows.Forms.Button
    Friend WithEvents btJab2 As System.Windows.Forms.Button
    Friend WithEvents btJab1 As System.Windows.Forms.Button
    Friend WithEvents tJab2 As System.Windows.Forms.TextBox
    Friend WithEvents btnSJab0 As System.Windows.Forms.Button
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents cbJab0 As System.Windows.Forms.ComboBox
    Friend WithEvents tJab7 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents cbJab2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents tJab10 As System.Windows.Forms.TextBox
    Friend WithEvents dtJab4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents dtJab3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents tJab9 As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents dtJab2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents dtJab1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents cbJab1 As System.Windows.Forms.ComboBox
    Friend WithEvents tJab3 As System.Windows.Forms.TextBox
    Friend WithEvents tJab4 As System.Windows.Forms.TextBox
    Friend WithEvents btnSjab1 As System.Windows.Forms.Button
    Friend WithEvents tJnsJab As System.Windows.Forms.TextBox
    Friend WithEvents pGol0 As System.Windows.Forms.Panel
    Friend WithEvents cbGol0 As System.Windows.Forms.ComboBox
    Friend WithEvents tGol0 As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents dtGol2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tGol4 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents pGol1 As System.Windows.Forms.Panel
    Friend WithEvents DGVgol As System.Windows.Forms.DataGridView
    Friend WithEvents tGol10 As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents tGol8 As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
End Class
