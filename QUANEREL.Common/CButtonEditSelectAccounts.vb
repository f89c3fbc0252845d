Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control
Imports DevExpress.XtraEditors.Controls
Imports System.Windows.Forms

''' <summary>
''' Text editor with a button that holds an account code, lets the user pick one from
''' frmSelectAccounts, and writes the matching account name into a sibling control.
''' </summary>
Public Class CButtonEditSelectAccounts
    Inherits CButtonEdit

#Region "2. 该控件特殊处理的地方"
    ''' <summary>
    ''' Passed unchanged to the dialog's Limit property each time the button is clicked.
    ''' </summary>
    Private _LimitStr As String

    <System.ComponentModel.Browsable(True)> _
    Public Property LimitStr() As String
        Get

            Return _LimitStr
        End Get
        Set(ByVal value As String)
            _LimitStr = value
        End Set
    End Property

    ''' <summary>
    ''' Name of the control, among the parent's direct children, that receives the account name. If
    ''' no child has this name, nothing is written.
    ''' </summary>
    Private _MapControlName As String

    <System.ComponentModel.Browsable(True)> _
    Public Property MapControlName() As String
        Get

            Return _MapControlName
        End Get
        Set(ByVal value As String)
            _MapControlName = value
        End Set
    End Property
#End Region

#Region "3. 零用系统设置的初始控件属性， 在这夹实现， 请勿更动！"

#End Region

#Region "1. 基础事件实现" '1. 基础事件实现

    Protected Overrides Sub OnCreateControl()     ' 加载时载入初始设置
        If Me.IsDesignMode Then
            Exit Sub
        End If
        ' Forces typed account codes to upper case. It is skipped in the designer, so the
        ' design-time property stays untouched.
        CType(Me.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).CharacterCasing = CharacterCasing.Upper

    End Sub

#End Region

#Region "4. 控件实现方法" '4. 控件实现方法

    ''' <summary>
    ''' Opens the selection dialog modally. Only a Yes result is accepted; any other result leaves
    ''' both this text and the mapped control unchanged.
    ''' </summary>
    Protected Sub Me_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles MyBase.ButtonClick
        If Me.IsDesignMode Then Exit Sub
        Using f As New frmSelectAccounts
            f.Limit = LimitStr
            If f.ShowDialog = System.Windows.Forms.DialogResult.Yes Then
                MyBase.Text = f.AccountsCode
                '赋值到相关联的控件
                For Each c As Control In Me.Parent.Controls
                    ' Only direct children of the parent are searched, so a control nested inside
                    ' a panel never matches. The first match wins.
                    If c.Name = MapControlName Then
                        c.Text = f.AccountsCname
                        Exit For
                    End If
                Next
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Runs on every edit value change, whether it comes from the dialog or from typing, and issues
    ''' one query per change.
    ''' </summary>
    Private Sub Me_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EditValueChanged
        '获取该客户的中文名
        If Me.IsDesignMode Then Exit Sub
        Dim strName As String
        ' Single quotes in the code are doubled so the value stays inside the SQL literal. For
        ' example, AB'C is sent as 'AB''C'.
        strName = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS WHERE ACCOUNTS_CODE='" & Replace(MyBase.Text, "'", "''") & "'")
        '赋值到相关联的控件
        For Each c As Control In Me.Parent.Controls
            If c.Name = MapControlName Then
                c.Text = strName
                Exit For
            End If
        Next

    End Sub

#End Region

End Class
