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

	''' <summary>
	''' These six Integer fields are not assigned in this part of the class, so each reads 0 until
	''' some other code sets it.
	''' </summary>
	Private Moduli_P As Integer
	Private ModuliExt_P As Integer
	Private ModuliSup_P As Integer
	Private ModuliSupExt_P As Integer
	Private ModuliPtn_P As Integer
	Private ModuliPtnExt_P As Integer
	''' <summary>
	''' These are public instance fields, not properties. Any code holding the form can replace them
	''' at any time, and no code runs when it does.
	''' </summary>
	Public oCallParams As CLE__CLDP
	Public oCleFdin As CLEVEFDIN
	''' <summary>
	''' All three start as Nothing. Anything that reads dsFdin, dcFdin or dcFdinDDT before they are
	''' assigned gets a NullReferenceException.
	''' </summary>
	Public dsFdin As DataSet
	Public dcFdin As BindingSource
	Public dcFdinDDT As BindingSource
	''' <summary>
	''' This is Nothing until something assigns it. It is private, so only this class can set it.
	''' </summary>
	Private components As IContainer
	''' <summary>
	''' This is a plain Integer field, so it starts at 0 and any caller can overwrite it without
	''' validation or notification.
	''' </summary>
	Public nStatoForm As Integer

#End Region

#Region "Property"

	''' <summary>
	''' This sits under the Property region but is a public field with no Get or Set. Setting it
	''' runs no code and raises no event, and it starts as False.
	''' </summary>
	Public bInLoadDoc As Boolean

#End Region

#Region "Designer"

#End Region

End Class
