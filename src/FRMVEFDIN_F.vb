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
    ''' The six private Integer fields start at zero until other code in the class assigns them.
    ''' </summary>
    Private Moduli_P As Integer
    Private ModuliExt_P As Integer
    Private ModuliSup_P As Integer
    Private ModuliSupExt_P As Integer
    Private ModuliPtn_P As Integer
    Private ModuliPtnExt_P As Integer
    ''' <summary>
    ''' These public fields start as Nothing, so callers must assign them before use.
    ''' </summary>
    Public oCallParams As CLE__CLDP
    Public oCleFdin As CLEVEFDIN
    Public dsFdin As System.Data.DataSet
    Public dcFdin As BindingSource
    Public dcFdinDDT As BindingSource
    ''' <summary>
    ''' bInLoadDoc starts False, like any Boolean field in Visual Basic.
    ''' </summary>
    Public bInLoadDoc As Boolean

    Private components As System.ComponentModel.IContainer

#End Region


End Class
