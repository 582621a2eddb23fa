' Declares the fields of a designer-marked Windows Forms form: a data grid with six text columns,
' buttons, a combo box, labels, a tab page and a text box, plus public arrays and values that any
' code holding the form can read or replace; being Partial, these members join any other Form1
' declarations in one class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared without bounds, so it stays Nothing until assigned or ReDim'd, and indexing it
    ''' earlier throws.
    ''' </summary>
    Public nombres() As String
    ''' <summary>
    ''' Two-dimensional and unallocated, like nombres.
    ''' </summary>
    Public valores(,) As Double
    ''' <summary>
    ''' WithEvents lets handlers in this class bind to the control with Handles clauses.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Starts at 0 until set.
    ''' </summary>
    Public ComboSeleccionado As Integer
    ''' <summary>
    ''' Starts as Nothing, not an empty string.
    ''' </summary>
    Public idioma As String
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents IdComponente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Component As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Percent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Auxiliar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FraccMolar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasaMolar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unallocated until assigned.
    ''' </summary>
    Public molar() As Double
End Class
