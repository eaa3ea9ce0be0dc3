Imports System.Runtime.InteropServices
Imports System.Net.Sockets
Imports iptb

Imports System.Runtime.Serialization.Formatters.Binary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field here holds Nothing until an instance is assigned, and reading a
    ''' member through it before then throws a NullReferenceException. WithEvents lets methods in
    ''' any part of this partial class attach to the field's events with a Handles clause, and
    ''' assigning a different instance moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents emenuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fmenuUse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fmenuExport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip appears only after it is set as a control's ContextMenuStrip or opened
    ''' through its Show method. A ToolStripItem can sit in only one strip's Items collection at a
    ''' time, so adding an item to another strip takes it out of the first.
    ''' </summary>
    Friend WithEvents gmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents gmenuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gmenuRefresh As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators are fields like the menu items around them, so code can hide or show a separator
    ''' together with its neighbouring items by setting Visible.
    ''' </summary>
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents gmenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents hmenuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hmenuMove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents hmenuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hmenuRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents imenuOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imenuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents imenuExport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Handles clauses must name this field as declared, imenuRefreash, although letter case may
    ''' differ.
    ''' </summary>
    Friend WithEvents imenuRefreash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents imenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator34 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents jmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents jmenuProm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents jmenuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents jmenuRefreash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents jmenuHelp As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Items appear in the order they are added to this strip's Items collection, not in the order
    ''' their fields are declared here.
    ''' </summary>
    Friend WithEvents kmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents kmenuOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator38 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents kmenuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator39 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents kmenuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmenuRefreash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmenuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator40 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents kmenuProp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents kmenuHelp As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Column headers are drawn only when this ListView's View property is Details. Its rows are
    ''' ListViewItem objects in its Items collection.
    ''' </summary>
    Friend WithEvents lvLevel5 As System.Windows.Forms.ListView
    ''' <summary>
    ''' A column's index in the ListView's Columns collection decides which text it shows. Index 0
    ''' shows each item's own Text, and index 1 shows the first subitem.
    ''' </summary>
    Friend WithEvents colL5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents fmenuUseNot As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Because identifiers ignore case, Mmenu, mmenu and MMENU all refer to this one field. Names
    ''' that differ from another member only by case cannot be added.
    ''' </summary>
    Friend WithEvents Mmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MmenuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MmenuRefreash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MmenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MmenuProp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator43 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Dim at class level declares a Private field, the same as the two declarations below. It
    ''' holds False until code assigns it.
    ''' </summary>
    Dim vSaveOk As Boolean
    ''' <summary>
    ''' Single fields start at 0 until assigned, so code that reads them before any assignment gets
    ''' zero rather than an error.
    ''' </summary>
    Private vMouseX As Single
    ''' <summary>
    ''' With vMouseX, this field can hold a pointer position as a Single. An Integer such as
    ''' MouseEventArgs.Y converts without loss up to 2^24 = 16777216, since every whole number up to
    ''' that size fits exactly in a Single.
    ''' </summary>
    Private vMouseY As Single

End Class
