Imports System.Reflection
Imports Microsoft.VisualBasic.PowerPacks

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own default forms as a user would. The tests share those forms, so each
''' one starts from encrypt mode with a cleared window.
''' </summary>
Module Program
    Function Main() As frmMain
        Dim f As frmMain = Global.NumberMe.My.MyProject.Forms.frmMain
        If Not f.Visible Then f.Show()
        Return f
    End Function

    Function Fresh() As frmMain
        Dim f As frmMain = Main()
        If f.Text <> "NumberMe - ENCRYPT MODE" Then f.cmdSwitch.PerformClick()
        f.cmdClr.PerformClick()
        f.cmdClr.PerformClick()
        Return f
    End Function

    ''' <summary>Lets the forms run, timS ticking, while condition holds, for 30 seconds at most.</summary>
    Sub WaitWhile(condition As Func(Of Boolean))
        Dim until As Date = Date.Now.AddSeconds(30)
        While condition() AndAlso Date.Now < until
            Application.DoEvents()
        End While
    End Sub

    ''' <summary>Lets timS tick until the run ends.</summary>
    Sub RunTimer()
        WaitWhile(Function() Main().timS.Enabled)
    End Sub

    Function Encrypt(text As String) As String
        Dim f As frmMain = Main()
        f.rtbIN.Text = text
        f.cmdDO.PerformClick()
        RunTimer()
        Return f.rtbOUT.Text
    End Function

    ''' <summary>The text frmMes shows while action runs, or Nothing when it does not show.</summary>
    Function Message(action As Action) As String
        Dim mes As frmMes = Global.NumberMe.My.MyProject.Forms.frmMes
        Dim text As String = Nothing
        Dim idle As EventHandler = Sub()
                                       If mes.Visible Then
                                           text = mes.lblMes.Text
                                           mes.Close()
                                       End If
                                   End Sub
        AddHandler Application.Idle, idle
        Try
            action()
        Finally
            RemoveHandler Application.Idle, idle
        End Try
        Return text
    End Function

    ''' <summary>A left-button press or release at the middle of a key editor dot.</summary>
    Sub Mouse(dot As Shape, what As String)
        Dim p As Point = dot.Location + New Size(dot.Size.Width \ 2, dot.Size.Height \ 2)
        Raise(Main().CKey1.ShapeContainer1, what, New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0))
    End Sub

    Sub Press(dot As Shape)
        Mouse(dot, "OnMouseDown")
        Mouse(dot, "OnMouseUp")
    End Sub

    Sub CtrlV()
        Raise(Main().rtbIN, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.V))
    End Sub

    ''' <summary>Calls a control's protected On... method, as its window would on input.</summary>
    Sub Raise(target As Control, what As String, e As EventArgs)
        target.GetType().GetMethod(what, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub
End Module
