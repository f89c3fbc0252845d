Namespace TMS.Model
End Namespace
