Option Explicit On
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.xml
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic
Imports PanelBuilderLib
Imports DragButtonLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
