' Declares the form's main menu, File menu item, two context menus and a label as WithEvents
' fields, so handlers in this partial class can bind with Handles clauses.
Imports System
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports PanelBuilderLib
Imports DragButtonLib

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Public WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Protected, unlike the Public label and File item, so only this form and forms derived from
    ''' it can reach these menus.
    ''' </summary>
    Protected WithEvents mnuPopupTile As System.Windows.Forms.ContextMenuStrip
    Protected WithEvents mnuPopupPanel As System.Windows.Forms.ContextMenuStrip
    Protected WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
End Class
