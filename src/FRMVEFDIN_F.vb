Imports System.Windows.Forms
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars

Partial Public Class FRMVEFDIN_F
    Inherits FRM__CHIL

#Region " Codice generato dalla Progettazione Windows Form "

    ''' <summary>
    ''' These six private Integer fields start at 0 until assigned. Code that reads one first sees
    ''' 0, not an unset marker.
    ''' </summary>
    Private Moduli_P As Integer
    Private ModuliExt_P As Integer
    Private ModuliSup_P As Integer
    Private ModuliSupExt_P As Integer
    Private ModuliPtn_P As Integer
    Private ModuliPtnExt_P As Integer
    ''' <summary>
    ''' These public fields are Nothing until something assigns them. Any code that reads a member
    ''' of oCallParams, oCleFdin or dsFdin before then throws a NullReferenceException.
    ''' </summary>
    Public oCallParams As CLE__CLDP
    Public oCleFdin As CLEVEFDIN
    ''' <summary>
    ''' This is a plain public field, not a property. Assigning a new DataSet here raises no
    ''' notification. If a BindingSource already uses the old DataSet as its DataSource, it keeps
    ''' pointing at the old one until its DataSource is set again.
    ''' </summary>
    Public dsFdin As System.Data.DataSet
    ''' <summary>
    ''' There are two separate BindingSource fields, so each one keeps its own current position and
    ''' its own change notifications. Moving through rows in one does not move the other.
    ''' </summary>
    Public dcFdin As BindingSource
    Public dcFdinDDT As BindingSource
    ''' <summary>
    ''' This flag starts as False when the form is created. It is public, so code outside the form
    ''' can set or clear it as well as read it.
    ''' </summary>
    Public bInLoadDoc As Boolean

    ''' <summary>
    ''' In the standard Windows Forms pattern, non-control components go into this container. They
    ''' are released when the form disposes it, so a component placed here needs no separate Dispose
    ''' call.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#End Region


End Class
