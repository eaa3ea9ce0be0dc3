' Declares the main form's controls and its state. The controls fall into numbered panels that
' each carry a label plus a tree view, checked list box, list view or data grid. The private
' fields hold the current step position, the last completed step, flags for XML load and save
' success, and a DataView over the grid. The constructor builds the controls through
' InitializeComponent, and Dispose releases the component container before handing off to the base
' Form.
Option Explicit On
Option Strict On
Imports ntData.clsDatos
Imports ntMyVarados.clsMyVarados


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels 14, 15, 18 and 20 each pair a TreeView with a lblStep label. Because the fields are
    ''' WithEvents, any handler bound with Handles on them is attached whenever the field is
    ''' assigned and detached when it is reassigned.
    ''' </summary>
    Friend WithEvents panStep14 As System.Windows.Forms.Panel
    Friend WithEvents tvStep14 As System.Windows.Forms.TreeView
    Friend WithEvents lblStep14 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents panStep8 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents panStep15 As System.Windows.Forms.Panel
    Friend WithEvents tvStep15 As System.Windows.Forms.TreeView
    Friend WithEvents lblStep15 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents panStep9 As System.Windows.Forms.Panel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents panStep17 As System.Windows.Forms.Panel
    Friend WithEvents lblStep17 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' A CheckedListBox keeps each item's check state separately from its selection, so reading the
    ''' user's choices means walking the checked items rather than the selected one.
    ''' </summary>
    Friend WithEvents clstStep17 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents panStep16 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents panStep18 As System.Windows.Forms.Panel
    Friend WithEvents tvStep18 As System.Windows.Forms.TreeView
    Friend WithEvents lblStep18 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents panStep19 As System.Windows.Forms.Panel
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Add and Del buttons work together with lvStep19, a ListView whose only declared column
    ''' is ColumnHeader3.
    ''' </summary>
    Friend WithEvents btnStep19Del As System.Windows.Forms.Button
    Friend WithEvents btnStep19Add As System.Windows.Forms.Button
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lvStep19 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents panStep20 As System.Windows.Forms.Panel
    Friend WithEvents tvStep20 As System.Windows.Forms.TreeView
    Friend WithEvents lblStep20 As System.Windows.Forms.Label
    Friend WithEvents lblStep20Msg As System.Windows.Forms.Label
    ''' <summary>
    ''' The step 1 grid pairs a checkbox column with a text column. If it is bound through vdgView,
    ''' changing the DataView's RowFilter changes the visible rows without touching the underlying
    ''' table.
    ''' </summary>
    Friend WithEvents dgStep1 As System.Windows.Forms.DataGridView
    Friend WithEvents step1col1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents step1col2 As System.Windows.Forms.DataGridViewTextBoxColumn

    'data view para filtrar por estado en grilla
    Private vdgView As DataView
    'indica que finalizó exitosamente el guardado de la información en el XML
    Private vSaveOk As Boolean
    'posicion del paso actual
    Private vStepN As Integer
    'indica el numero del ultimo paso completado
    Private vLastStep As Integer
    'Datos importantes
    Private vx As Integer
    Private vgetValue As String
    Private vDone As Boolean
    'indica que finalizó exitosamente la carga del XML
    Private vLoadOk As Boolean

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor under Just My Code.
    ''' InitializeComponent must run before any control field is touched, because until then every
    ''' Friend WithEvents field is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base Form still releases its handle and child controls
        ' even if disposing the component container throws.
        Try
            ' When disposing is False, the call comes from the finalizer and managed objects must
            ' not be touched. Also, components stays Nothing when the designer added no
            ' container-owned component, hence both checks.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing on lets the base Form decide between full cleanup and
            ' finalizer-only cleanup.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
