Partial Class frm43_Editor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents tDik0 As System.Windows.Forms.TextBox
    Friend WithEvents tDik9 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents dtDik0 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tDik10 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents tDik8 As System.Windows.Forms.TextBox
    Friend WithEvents tDik7 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents tDik6 As System.Windows.Forms.TextBox
    Friend WithEvents tDik3 As System.Windows.Forms.TextBox
    Friend WithEvents btDik4 As System.Windows.Forms.Button
    Friend WithEvents btDik0 As System.Windows.Forms.Button
    Friend WithEvents btDik3 As System.Windows.Forms.Button
    Friend WithEvents btDik2 As System.Windows.Forms.Button
    Friend WithEvents btDik1 As System.Windows.Forms.Button
    Friend WithEvents tDik4 As System.Windows.Forms.TextBox
    Friend WithEvents btnSdik0 As System.Windows.Forms.Button
    Friend WithEvents tDik2 As System.Windows.Forms.TextBox
    Friend WithEvents tDik1 As System.Windows.Forms.TextBox
    Friend WithEvents btnSdik1 As System.Windows.Forms.Button
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents tDik5 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
End Class
