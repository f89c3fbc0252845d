Namespace TMS.Model

    ''' <summary>The signed-in user. The start's sign-in fills these; screens only read them.</summary>
    Public NotInheritable Class UserInfo
        ''' <summary>Display name (S_STAFF.STAFF_NAME), written to CREATE_BY/UPDATE_BY.</summary>
        Public Shared Property userName As String = ""
        ''' <summary>Login code (S_STAFF.STAFF_CODE).</summary>
        Public Shared Property userCode As String = ""
        ''' <summary>A data admin sees every row ([user_privilege] widens to "or 1=1").</summary>
        Public Shared Property isAdminDataUser As Boolean
        ''' <summary>The privilege codes (S_PRIVILEGE ids) granted to the user; the sign-in fills it.</summary>
        Public Shared ReadOnly Privileges As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        Private Sub New()
        End Sub

        Public Shared Function HasPrivilege(ByVal code As String) As Boolean
            Return code IsNot Nothing AndAlso Privileges.Contains(code.Trim)
        End Function
    End Class

    ''' <summary>What another screen asks a jump target to open: CommandName "add"/"new" or a record ID.</summary>
    Public Class JumpToModel
        Public Property CommandName As String
        Public Property ID As String
    End Class

    ''' <summary>Client-side settings.</summary>
    Public NotInheritable Class SystemSetting
        ''' <summary>Local folder whose files are uploaded as car attachments (appSetting CarAttachmentPath;
        ''' Nothing when not configured, and the callers then ask the user to configure it).</summary>
        Public Shared Property carAttachmentPath As String = System.Configuration.ConfigurationManager.AppSettings("CarAttachmentPath")

        Private Sub New()
        End Sub
    End Class

End Namespace
