Option Explicit On

Imports System
Imports System.Windows.Forms.Application
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

End Class
