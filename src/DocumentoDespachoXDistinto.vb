' Partial designer half of a document form built on DefaultForm that also implements MFB, holding
' the fields for its controls and data components. The constructor must call InitializeComponent,
' defined in the other partial half, to create and wire these fields. Dispose then releases the
' components container before handing off to the base form. The controls cover a header group, a
' date range with a search button, tabs, a detail grid, combos for recintos, unidades and reglas,
' and user controls for files and vehicles.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DocumentoDespachoXDistinto
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents, so any Handles clause on them binds to whatever
    ''' instance the field holds; assigning a new instance moves the handlers to it.
    ''' </summary>
    Friend WithEvents txtReferenciaAduana As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtobservacionessupervisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCometariosRecinto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDescripcion As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDescripcion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpEncabezado As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents lstCodigos As System.Windows.Forms.ListView
    Friend WithEvents codigo As System.Windows.Forms.ColumnHeader
    Friend WithEvents dtpFechaDeCreacion As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txtEstado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodigo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' DS_Auxiliar and DS_Auxiliar1 are two fields of the same typed dataset class, so rows loaded
    ''' into one are not visible through the other.
    ''' </summary>
    Friend WithEvents DS_Auxiliar As Global.AduanaDespachoXDistinto.DS_Auxiliar
    Friend WithEvents ARCHIVOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECINTOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblReferenciaAduana As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GpoPeriodo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents fechaInicio As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DS_Auxiliar1 As Global.AduanaDespachoXDistinto.DS_Auxiliar
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents fechaFin As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarDocumento As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' The BindingSource fields sit between the datasets and the grid, combos and user controls, so
    ''' a binding's data depends on which source it is attached to.
    ''' </summary>
    Friend WithEvents RelacionVehiculosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UcArchivos1 As MdlGeneralesEX.ucArchivos
    Friend WithEvents UltraDataSource1 As Infragistics.Win.UltraWinDataSource.UltraDataSource
    Friend WithEvents cmbTipoMovimiento As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txtNidDocEntrada As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UcVehiculos1 As MdlGeneralesEX.ucVehiculos
    Friend WithEvents gridDetalle As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents RelacionDespachoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtCantidad As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtPedimento As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtViaje As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents comboRecintos As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents EMBALAJESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtCodigoDocumentoEntrada As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbUnidades As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents unidadesBinding As System.Windows.Forms.BindingSource
    Friend WithEvents Reglas As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbReglas As Infragistics.Win.UltraWinEditors.UltraComboEditor

    ''' <summary>
    ''' objParent starts as a plain Object rather than Nothing, so reads before any other assignment
    ''' don't throw a null reference.
    ''' </summary>
    Private objParent As Object = New Object

    ''' <summary>
    ''' Until InitializeComponent runs, every control field above is Nothing, so no control may be
    ''' touched before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal, not from a finalizer, because its
        ' managed components may already be gone then. It is Nothing when the designer created
        ' nothing that needs it, and the check avoids a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is always disposed, whatever the value of disposing, so it can release its
        ' own handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
