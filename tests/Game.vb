''' <summary>
''' Starts the program as its users do (My.Application on a thread of its own) and runs a test on
''' that thread once the default Form1 shows; the program ends when Form1 closes.
''' </summary>
Friend Module Game

    Friend Sub Play(ByVal vTest As Action(Of Form1))
        Dim vError As Exception = Nothing
        Dim vCatch As ThreadExceptionEventHandler = Sub(s, e) vError = If(vError, e.Exception)
        Dim vRun As New Thread(
            Sub()
                AddHandler Application.ThreadException, vCatch
                Dim vForm As Form1 = Peternakan.My.MyProject.Forms.Form1
                AddHandler vForm.Shown,
                    Sub()
                        Try
                            vTest(vForm)
                        Catch ex As Exception
                            vError = If(vError, ex)
                        End Try
                        If Not vForm.IsDisposed Then vForm.Close()
                    End Sub
                Peternakan.My.MyApplication.Main(New String() {})
            End Sub)
        vRun.IsBackground = True
        vRun.SetApartmentState(ApartmentState.STA)
        vRun.Start()
        Dim vEnded As Boolean = vRun.Join(30000)
        RemoveHandler Application.ThreadException, vCatch
        If vError IsNot Nothing Then Throw New TargetInvocationException(vError)
        Assert.True(vEnded, "the program did not end")
    End Sub

    ''' <summary>Pumps the program's messages until the condition holds.</summary>
    Friend Sub Wait(ByVal vDone As Func(Of Boolean))
        Dim vEnd As Date = Now.AddSeconds(20)
        While Not vDone() AndAlso Now < vEnd
            Application.DoEvents()
            Thread.Sleep(5)
        End While
        Assert.True(vDone())
    End Sub

    ''' <summary>Runs a step that opens a message box; closes the box and gives its caption and text.</summary>
    Friend Function Said(ByVal vStep As Action) As (Caption As String, Text As String)
        Dim vSaid As (Caption As String, Text As String) = Nothing
        Using vLook As New System.Windows.Forms.Timer With {.Interval = 20}
            AddHandler vLook.Tick,
                Sub()
                    For Each vBox As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        Dim vText As FieldInfo = vBox.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If vText IsNot Nothing Then
                            vSaid = (vBox.Text, CStr(vText.GetValue(vBox)))
                            vBox.Close()
                        End If
                    Next
                End Sub
            vLook.Start()
            vStep()
        End Using
        Return vSaid
    End Function

    ''' <summary>How bright the screen is at a point of a control.</summary>
    Friend Function Shade(ByVal vControl As Control, ByVal x As Integer, ByVal y As Integer) As Single
        Using vShot As New Bitmap(1, 1), vDraw As Graphics = Graphics.FromImage(vShot)
            vDraw.CopyFromScreen(vControl.PointToScreen(New Point(x, y)), Point.Empty, vShot.Size)
            Return vShot.GetPixel(0, 0).GetBrightness()
        End Using
    End Function

    ''' <summary>Raises a control's event as the pointer would (OnClick, OnMouseHover, ...).</summary>
    Friend Sub Raise(ByVal vControl As Control, ByVal vEvent As String)
        GetType(Control).GetMethod(vEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(vControl, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Starts a game from the menu.</summary>
    Friend Sub Start(ByVal vForm As Form1)
        Raise(vForm.Menu1.Start, "OnClick")
    End Sub

    ''' <summary>Feeds the sheep that many times, with a hungry sheep and a full field each time.</summary>
    Friend Sub Feed(ByVal vForm As Form1, ByVal vTimes As Integer)
        For i As Integer = 1 To vTimes
            vForm.Domba1.ProgressBar1.Value = 100
            vForm.Grass.Text = 100
            vForm.Eat.PerformClick()
        Next
    End Sub

End Module
