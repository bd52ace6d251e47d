' Lists the space plan symbols, sends AutoCAD a placement command for the chosen one, then waits
' until a right mouse click cancels it. Load fills the list from Plan_Name and clears
' bool2DPlanFinished. Place2DSymbol reads the manufacturer code from BuildPNL.ini, hides the form,
' and sends "PP symbol code". It then clears pending input with ESC and spins until Timer_Tick
' sets ProcessCanceled. Closing the form sets bool2DPlanFinished back to True.
Option Explicit On 

Imports System.Threading

Public Class frm2Dplan
    Dim ProcessCanceled As Boolean
    Dim SelectedNameIndex As Integer

    Private Sub frm2DPlan_Load(ByVal sender As Object, _
                               ByVal e As System.EventArgs) _
                               Handles MyBase.Load
        ' VB array bounds are upper indexes, so PlanSymbols = 4 gives five slots, 0 through 4, and
        ' five list items.
        Dim temp(PlanSymbols) As Object
        Me.Icon = iconIcon
        cPnl.RemoveCloseButton(Me)
        bool2DPlanFinished = False
        For i As Integer = 0 To PlanSymbols
            temp(i) = Plan_Name(i)
        Next i
        lstPlan_Name.Items.AddRange(temp)
    End Sub

    Private Sub cmdPlace_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                               Handles cmdPlace.Click
        Place2DSymbol()
    End Sub
    Private Sub Place2DSymbol()
        If lstPlan_Name.SelectedItem Is Nothing Then
            MsgBox( _
             "You must select a space plan symbol before you can place it.", _
             MsgBoxStyle.Exclamation, _
             "  Select Space Plan Symbol")
            Exit Sub
        End If
        ' Plan_Symbol is read by list position, so its order must match the Plan_Name order loaded
        ' into the list.
        Dim intSelectedIndex As Integer = lstPlan_Name.SelectedIndex

        Dim strTemp As String = cPnl.INI_Read(ManufacturerCode, "SyladsCode", _
                                    strPathWin & "\BuildPNL.ini", "")

        Dim strCode As String
        ' An empty default is passed to INI_Read, so a missing entry and an empty entry both stop
        ' the placement here.
        If strTemp <> "" Then
            strCode = strTemp
        Else
            MsgBox("Could not find the entry 'SyladsCode' under " & _
                   ManufacturerCode & Chr(13) & _
                   "in the file 'BuildPNL.ini' under the Windows directory." & Chr(13) & _
                   "Please make sure that this file exists and has this entry in it.", _
                    MsgBoxStyle.Exclamation, _
                    "  Could Not Find INI Entry")
            Exit Sub

        End If

        ' The form stays hidden for the whole placement and is shown again only after the wait
        ' loop ends.
        Me.Hide()
        Try
            App_Activate(objACAD.Caption, "", False)
            Dim str2DPlan As String = Plan_Symbol(intSelectedIndex)
            ACADCommand("PP " & str2DPlan & " " & strCode)
        Catch MyUnknownError As Exception
            ' Any failure to activate AutoCAD or to send the command is treated as a lost link and
            ' ends the program.
            AutoCADError = NoLinkToAutoCAD(True, False)
            EndTheProgram()
            Me.Visible = False
            Me.Close()
            Exit Sub
        End Try
        'Gets rid of possible entry waiting in the Wings
        Try
            SendKeys.Send("{ESC}")
            System.Windows.Forms.Application.DoEvents()
        Catch MyUnknownError As Exception
            Err.Clear()
        End Try
        'Gets rid of possible rectangular entry waiting in the Wings
        Try
            SendKeys.Send("{ESC}")
            System.Windows.Forms.Application.DoEvents()
        Catch MyUnknownError As Exception
            Err.Clear()
        End Try
        Try
            ' Focus returns to this form, by its caption, before the wait starts.
            App_Activate(Me.Text, "", False)
        Catch MyUnknownError As Exception
            AutoCADError = NoLinkToAutoCAD(True, False)
            EndTheProgram()
            Me.Visible = False
            Me.Close()
            Exit Sub
        End Try
        Me.Timer.Enabled = True
        System.Windows.Forms.Application.DoEvents()
        ' The loop keeps the message pump running so Timer_Tick can fire. Its only exit is
        ' ProcessCanceled, which is set by a right click.
        Do Until ProcessCanceled
            System.Windows.Forms.Application.DoEvents()
        Loop
        Me.Timer.Enabled = False
        ' Resetting the flag makes the next placement wait again instead of returning at once.
        ProcessCanceled = False
        Me.Show()

    End Sub

    Private Sub lstPlan_Name_DoubleClick(ByVal sender As Object, _
                              ByVal e As System.EventArgs) _
                              Handles lstPlan_Name.DoubleClick
        SelectedNameIndex = lstPlan_Name.SelectedIndex
        Place2DSymbol()
    End Sub

    Private Sub frm2DPlan_Closed(ByVal sender As Object, _
                             ByVal e As System.EventArgs) Handles MyBase.Closed
        bool2DPlanFinished = True
    End Sub

    Private Sub cmdReturn_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles cmdReturn.Click
        Me.Visible = False
        ' Closing raises the Closed handler, which sets bool2DPlanFinished.
        Me.Close()
    End Sub


    Private Sub Timer_Tick(ByVal sender As Object, _
                           ByVal e As System.EventArgs) Handles Timer.Tick
        ' GetAsyncKeyState is negative when its high bit is set, which means the right button is
        ' down right now.
        If (GetAsyncKeyState(Keys.RButton)) < 0 Then
            ProcessCanceled = True
            '-- Sends ESC key to cancel the ACADCommand being executed.
            'Activate AutoCAD app to direct the SendKeys code. (AutoCAD 2000)
            Try
                App_Activate(objACAD.Caption, "", False)
            Catch MyUnknownError As Exception
            End Try
            ' The pause gives AutoCAD time to take focus so the ESC reaches it rather than this
            ' form.
            Thread.Sleep(333) '1/3 of a second
            'Press ESC key with SendKeys now
            Try
                SendKeys.Send("{ESC}")
            Catch MyUnknownError As Exception
            End Try
            System.Windows.Forms.Application.DoEvents()
            ' The timer stops itself, so one click cancels only once. Place2DSymbol enables it
            ' again on the next placement.
            Me.Timer.Enabled = False
        End If
    End Sub

    Private Sub lstPlan_Name_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles lstPlan_Name.Click
        SelectedNameIndex = lstPlan_Name.SelectedIndex
    End Sub
End Class
