Imports PanelBuilderLib
Imports System.Math
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports DragButtonLib

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "'Windows Form Designer generated code "

    ''' <summary>
    ''' These are Public, unlike the Friend controls, so they can be reached from outside this
    ''' assembly; narrowing them can break callers elsewhere.
    ''' </summary>
    Public WithEvents OutsidePanel_1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Like OutsidePanel_1, each field here is declared WithEvents, so any Handles clause naming it
    ''' follows whichever control is currently assigned, and reassigning the field moves those
    ''' handlers.
    ''' </summary>
    Public WithEvents OutsidePanel_2 As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_3 As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The order of these declarations has no effect on layout or z-order.
    ''' </summary>
    Public WithEvents InsidePanel_4 As System.Windows.Forms.Panel
    Public WithEvents InsidePanel_1 As System.Windows.Forms.Panel
    Public WithEvents InsidePanel_3 As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_raceway As System.Windows.Forms.Panel
    Public WithEvents lblPowerOut As System.Windows.Forms.Label
    Public WithEvents lblPowerIn As System.Windows.Forms.Label
    ''' <summary>
    ''' picHeightBox is typed as a Panel, so callers get Panel members through it.
    ''' </summary>
    Public WithEvents picHeightBox As System.Windows.Forms.Panel
    Public WithEvents lblTotalHeight As System.Windows.Forms.Label
    Public WithEvents lblAddOnHeight As System.Windows.Forms.Label
    ''' <summary>
    ''' As Public fields rather than properties, these labels can be replaced outright by outside
    ''' code, not only have their text changed.
    ''' </summary>
    Public WithEvents LabelStackHeight As System.Windows.Forms.Label
    Public WithEvents lblBaseHeight As System.Windows.Forms.Label
    Public WithEvents LabelBaseHeight As System.Windows.Forms.Label
    Public WithEvents LabelTotalHeight As System.Windows.Forms.Label
#End Region

End Class
