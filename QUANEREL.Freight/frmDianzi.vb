' Holds form-level state: one DataSet created with each form instance, plus a public vinID string.
Imports TMS.Base
Imports TMS.GUI.Control
Imports TMS.Model
Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector
Imports System.Data.SqlClient

Public Class frmDianzi

    Dim ds As New DataSet
    Public vinID As String

End Class
