' Designer-marked partial Windows Forms form holding two private strings and a component
' container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim about, vysledek As String

    Private components As System.ComponentModel.IContainer

End Class
