Partial Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

#Region "Windows  设计器生成的代码 "
    Friend WithEvents edtCLJD As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents CComboBoxEdit8 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents edtRemark As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents edtCF As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents edtCK As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents CComboBoxEdit16 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents pic1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pic2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pic3 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnImage As TMS.GUI.Control.CButton
    Friend WithEvents pic5 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pic4 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pic6 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents CTextEdit4 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit10 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CComboBoxEdit14 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents grdHuikuan As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents edtFakuan As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents edtBaoxianHui As TMS.GUI.Control.CTextEdit
    Friend WithEvents bgwPic As System.ComponentModel.BackgroundWorker
    Friend WithEvents CTextEdit20 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit22 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CTextEdit26 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit25 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit23 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit24 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabControl3 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CButton5 As TMS.GUI.Control.CButton
    Friend WithEvents CButton4 As TMS.GUI.Control.CButton
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit32 As TMS.GUI.Control.CTextEdit
#End Region

End Class
