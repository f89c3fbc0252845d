Namespace TMS.GUI.Control

    ''' <summary>Base of every screen. The designers put their controls into pnl.</summary>
    Public Class CUserControl
        Inherits DevExpress.XtraEditors.XtraUserControl

        Protected Friend pnl As DevExpress.XtraEditors.PanelControl

        ''' <summary>Raised by ClosePage: the host closes the page (tab) holding this screen.
        ''' refresh is passed on as the screen gave it.</summary>
        Public Event PageCloseRequested(ByVal page As CUserControl, ByVal refresh As Boolean)

        ''' <summary>The jump the screen was opened with (LoadByJump).</summary>
        Protected Property JumpModel As Global.TMS.Model.JumpToModel

        Public Sub New()
            pnl = New DevExpress.XtraEditors.PanelControl With {.Name = "pnl", .Dock = DockStyle.Fill}
            Me.Controls.Add(pnl)
        End Sub

        ''' <summary>Opens the screen on a record or a new one; the host calls it before Load.</summary>
        Public Overridable Sub LoadByJump(ByVal obj As Global.TMS.Model.JumpToModel)
            JumpModel = obj
        End Sub

        Public Sub ClosePage(ByVal refresh As Boolean)
            RaiseEvent PageCloseRequested(Me, refresh)
        End Sub

        Public Sub BindFields(ByVal container As Windows.Forms.Control, ByVal ds As DataSet)
            FieldBinder.BindFields(container, ds)
        End Sub

        ''' <summary>A warning toast ("请先选择…", "不能删除").</summary>
        Public Sub ShowAlertMsg(ByVal msg As String)
            AlertToast.ShowOver(Me, "警告", msg, Color.FromArgb(255, 244, 214), 4)
        End Sub

        ''' <summary>An information toast ("保存成功").</summary>
        Public Sub ShowNormalMsg(ByVal msg As String)
            AlertToast.ShowOver(Me, "提示", msg, Color.FromArgb(226, 240, 255), 3)
        End Sub

        ''' <summary>An error toast (ex.Message, "保存失败"); it stays longer.</summary>
        Public Sub ShowErrorMsg(ByVal msg As String)
            AlertToast.ShowOver(Me, "错误", msg, Color.FromArgb(255, 224, 224), 8)
        End Sub
    End Class

    ''' <summary>A small message window at the bottom right of the owner's form that closes itself
    ''' after a few seconds or on a click, without taking the focus.</summary>
    Friend NotInheritable Class AlertToast
        Inherits Form

        Private ReadOnly closeTimer As New Timer

        Private Sub New(ByVal caption As String, ByVal msg As String, ByVal back As Color, ByVal seconds As Integer)
            Name = "AlertToast"
            Text = caption
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            TopMost = True
            BackColor = back
            ClientSize = New Size(300, 96)
            Dim lbl As New Label With {.Name = "lblMsg", .Text = msg, .Dock = DockStyle.Fill, .Padding = New Padding(10), .TextAlign = ContentAlignment.MiddleLeft}
            Controls.Add(lbl)
            AddHandler lbl.Click, Sub() Close()
            closeTimer.Interval = seconds * 1000
            AddHandler closeTimer.Tick, Sub() Close()
        End Sub

        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Shared Sub ShowOver(ByVal owner As Windows.Forms.Control, ByVal caption As String, ByVal msg As String, ByVal back As Color, ByVal seconds As Integer)
            Dim f As New AlertToast(caption, msg, back, seconds)
            Dim ownerForm As Form = If(owner Is Nothing, Nothing, owner.FindForm)
            Dim area As Rectangle = If(ownerForm IsNot Nothing AndAlso ownerForm.Visible, ownerForm.Bounds, Screen.PrimaryScreen.WorkingArea)
            f.Location = New Point(area.Right - f.Width - 12, area.Bottom - f.Height - 12)
            If ownerForm IsNot Nothing AndAlso ownerForm.Visible Then f.Show(ownerForm) Else f.Show()
            f.closeTimer.Start()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then closeTimer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
