Imports System.Threading

Namespace TMS.GUI.Control

    ''' <summary>Runs BkWorkerToDo on a worker thread, then BkWorkerInvoke on the owner's UI thread, while a
    ''' wait dialog covers the owner. Start returns at once.</summary>
    Public Class BkWorker
        Public Event BkWorkerToDo()
        Public Event BkWorkerInvoke()

        Private ReadOnly owner As Windows.Forms.Control
        Private ReadOnly showDialog As Boolean

        Public Sub New(ByVal owner As Windows.Forms.Control)
            Me.New(owner, True)
        End Sub

        Protected Sub New(ByVal owner As Windows.Forms.Control, ByVal showDialog As Boolean)
            Me.owner = owner
            Me.showDialog = showDialog
        End Sub

        Public Sub Start()
            Dim h As IntPtr = owner.Handle ' the hand-back to the UI thread needs the owner's handle
            Dim dlg As WaitForm = If(showDialog, WaitForm.ShowOver(owner), Nothing)
            Dim t As New Thread(
                Sub()
                    Dim failure As Exception = Nothing
                    Try
                        RaiseEvent BkWorkerToDo()
                    Catch ex As Exception
                        failure = ex
                    End Try
                    Try
                        owner.BeginInvoke(New MethodInvoker(
                            Sub()
                                If dlg IsNot Nothing Then dlg.Close()
                                If failure Is Nothing Then
                                    RaiseEvent BkWorkerInvoke()
                                Else
                                    MessageBox.Show(owner.FindForm, failure.Message, "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                End If
                            End Sub))
                    Catch ex As InvalidOperationException
                        ' the owner was closed while the work ran: nothing left to show it on
                    End Try
                End Sub)
            t.IsBackground = True
            t.Start()
        End Sub
    End Class

    ''' <summary>BkWorker without the wait dialog. Disposing it does not stop work already started.</summary>
    Public Class BkWorkerNoDlg
        Inherits BkWorker
        Implements IDisposable

        Public Sub New(ByVal owner As Windows.Forms.Control)
            MyBase.New(owner, False)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>"请稍候" box centred over the owner while a BkWorker runs.</summary>
    Friend NotInheritable Class WaitForm
        Inherits Form

        Private Sub New()
            Name = "WaitForm"
            Text = "请稍候"
            FormBorderStyle = FormBorderStyle.FixedDialog
            ControlBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            ClientSize = New Size(240, 60)
            Controls.Add(New Label With {.Text = "正在处理，请稍候...", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
        End Sub

        Friend Shared Function ShowOver(ByVal owner As Windows.Forms.Control) As WaitForm
            Dim f As New WaitForm
            Dim ownerForm As Form = owner.FindForm
            Dim area As Rectangle = If(owner.Visible, owner.RectangleToScreen(owner.ClientRectangle), Screen.PrimaryScreen.WorkingArea)
            f.Location = New Point(area.Left + (area.Width - f.Width) \ 2, area.Top + (area.Height - f.Height) \ 2)
            If ownerForm IsNot Nothing AndAlso ownerForm.Visible Then f.Show(ownerForm) Else f.Show()
            f.Refresh()
            Return f
        End Function
    End Class

End Namespace
