' Declares the form's toolbar strip and its help button as WithEvents fields, so Handles clauses
' can bind to their events.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Microsoft.Win32.Registry
Imports PanelBuilderLib
Imports Microsoft.VisualBasic
Imports System.Data.OleDb

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Public, so code outside the form can reach this button.
    ''' </summary>
    Public WithEvents btHelp As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Protected, so only this form and derived forms can reach it.
    ''' </summary>
    Protected WithEvents ToolBar As System.Windows.Forms.ToolStrip

#End Region

End Class
