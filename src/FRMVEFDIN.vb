Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.ComponentModel

Partial Public Class FRMVEFDIN

	Inherits FRM__CHIL

#Region "Const & Var"

	Private Moduli_P As Integer
	Private ModuliExt_P As Integer
	Private ModuliSup_P As Integer
	Private ModuliSupExt_P As Integer
	Private ModuliPtn_P As Integer
	Private ModuliPtnExt_P As Integer
	Public oCallParams As CLE__CLDP
	Public oCleFdin As CLEVEFDIN
	Public dsFdin As DataSet
	''' <summary>
	''' Each BindingSource keeps its own current-row position, so these two can move independently
	''' even when bound to the same data.
	''' </summary>
	Public dcFdin As BindingSource
	Public dcFdinDDT As BindingSource
	''' <summary>
	''' Disposing an IContainer disposes each component added to it, so components placed here share
	''' its lifetime.
	''' </summary>
	Private components As IContainer
	Public nStatoForm As Integer

#End Region

#Region "Property"

	Public bInLoadDoc As Boolean

#End Region

#Region "Designer"

#End Region

End Class
