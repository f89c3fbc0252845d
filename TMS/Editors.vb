Imports System.ComponentModel

Namespace TMS.GUI.Control

    Public Class CTextEdit
        Inherits DevExpress.XtraEditors.TextEdit
    End Class

    ''' <summary>A combo box whose items come from TypeCode (CommonHelper.InitComboBoxEdit: a TS_* list or the
    ''' S_SYS_CODE rows of that TYPE_CODE).</summary>
    Public Class CComboBoxEdit
        Inherits DevExpress.XtraEditors.ComboBoxEdit
        Public Property TypeCode As String = ""
    End Class

    ''' <summary>Like CComboBoxEdit, remembering typed entries.</summary>
    Public Class CMRUEdit
        Inherits DevExpress.XtraEditors.MRUEdit
        Public Property TypeCode As String = ""
    End Class

    ''' <summary>A popup picker (CommonHelper.InitPopupEdit): TypeCode TS_CUSTOMER/TS_SUPPLIER/TS_DRIVER/TS_DEL,
    ''' dtData the picker's rows, selectedRow the row picked.</summary>
    Public Class CPopupEdit
        Inherits DevExpress.XtraEditors.PopupContainerEdit
        Public Property TypeCode As String = ""
        Public Property dtData As DataTable
        Public Property selectedRow As DataRow
    End Class

    Public Class CDateEdit
        Inherits DevExpress.XtraEditors.DateEdit

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container?.Add(Me)
        End Sub
    End Class

    ''' <summary>A date editor that shows the time as well (the designers set the formats).</summary>
    Public Class CDateTimeEdit
        Inherits DevExpress.XtraEditors.DateEdit

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container?.Add(Me)
        End Sub
    End Class

    Public Class CCheckEdit
        Inherits DevExpress.XtraEditors.CheckEdit
    End Class

    Public Class CMemoEdit
        Inherits DevExpress.XtraEditors.MemoEdit
    End Class

    Public Class CButtonEdit
        Inherits DevExpress.XtraEditors.ButtonEdit
    End Class

    Public Class CLookupEdit
        Inherits DevExpress.XtraEditors.LookUpEdit
    End Class

    Public Class CImageComboBoxEdit
        Inherits DevExpress.XtraEditors.ImageComboBoxEdit
    End Class

    Public Class CLabel
        Inherits Label

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

End Namespace
