' Partial Windows Forms form class that holds one table name as a constant and a container for
' components.
Imports System.ComponentModel
Imports System.Data.SQLite

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Const TABLENAME = "Weekly_Counts_of_Deaths"

    Private components As System.ComponentModel.IContainer

End Class
