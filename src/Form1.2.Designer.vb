Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents zadaniU As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents grpPCUU As System.Windows.Forms.GroupBox
    Friend WithEvents parametryU As System.Windows.Forms.GroupBox
    Friend WithEvents vysledkyU As System.Windows.Forms.GroupBox
    Friend WithEvents grpPWU As System.Windows.Forms.GroupBox

    Friend WithEvents C3u As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C11u As System.Windows.Forms.TextBox
    Friend WithEvents C10u As System.Windows.Forms.TextBox
    Friend WithEvents C9u As System.Windows.Forms.TextBox
    Friend WithEvents C8u As System.Windows.Forms.TextBox
    Friend WithEvents C7u As System.Windows.Forms.TextBox
    Friend WithEvents C6u As System.Windows.Forms.TextBox
    Friend WithEvents C5u As System.Windows.Forms.TextBox
    Friend WithEvents C4u As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents zadaniD As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents C11d As System.Windows.Forms.TextBox
    Friend WithEvents C10d As System.Windows.Forms.TextBox
    Friend WithEvents C9d As System.Windows.Forms.TextBox
    Friend WithEvents C8d As System.Windows.Forms.TextBox
    Friend WithEvents C7d As System.Windows.Forms.TextBox
    Friend WithEvents C6d As System.Windows.Forms.TextBox
    Friend WithEvents C5d As System.Windows.Forms.TextBox
    Friend WithEvents C4d As System.Windows.Forms.TextBox
    Friend WithEvents C3d As System.Windows.Forms.TextBox

    Friend WithEvents C14u As System.Windows.Forms.TextBox

    Friend WithEvents C24u As System.Windows.Forms.TextBox

    Friend WithEvents C23u As System.Windows.Forms.TextBox

    Friend WithEvents C22u As System.Windows.Forms.TextBox

    Friend WithEvents C21u As System.Windows.Forms.TextBox

    Friend WithEvents C20u As System.Windows.Forms.TextBox

    Friend WithEvents C19u As System.Windows.Forms.TextBox

    Friend WithEvents C18u As System.Windows.Forms.TextBox

    Friend WithEvents C17u As System.Windows.Forms.TextBox

    Friend WithEvents C16u As System.Windows.Forms.TextBox

    Friend WithEvents C15u As System.Windows.Forms.TextBox
    Friend WithEvents vysledkyD As System.Windows.Forms.GroupBox
    Friend WithEvents C24d As System.Windows.Forms.TextBox
    Friend WithEvents C23d As System.Windows.Forms.TextBox
    Friend WithEvents C22d As System.Windows.Forms.TextBox
    Friend WithEvents C21d As System.Windows.Forms.TextBox
    Friend WithEvents C20d As System.Windows.Forms.TextBox
    Friend WithEvents C19d As System.Windows.Forms.TextBox
End Class
