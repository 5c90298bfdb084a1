Imports System.Environment
Imports System.Math
Imports System.Data.OleDb
Imports System.IO.File
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class [Global]
    Inherits System.Windows.Forms.Form

End Class
