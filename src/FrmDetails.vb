' Declares the controls of a form, two Double totals that start at zero, a constructor that sets
' up the controls through InitializeComponent, and a Dispose override that frees the component
' container before the base form is disposed.
Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe
Imports FieldSoftware.PrinterCE_NetCF

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDetails
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets this class's methods handle these controls' events through Handles clauses,
    ''' and Friend lets other code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents TotalVatTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TotalTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TotalLabel1 As System.Windows.Forms.Label
    Friend WithEvents TotalVatLabel1 As System.Windows.Forms.Label
    Friend WithEvents TotalEndLabel1 As System.Windows.Forms.Label
    Friend WithEvents PayLabel As System.Windows.Forms.Label
    Friend WithEvents VATposostoDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents VATPosostoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents ΕλαβαButton As System.Windows.Forms.Button
    Friend WithEvents ParamsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ParamsTableAdapter As iPocket.iPocketDataSetTableAdapters.paramsTableAdapter
    Friend WithEvents TrackNumberTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Both totals start at 0 for each new form instance, so sums never carry over from an earlier
    ''' instance.
    ''' </summary>
    Private SumsΣυνΠοσότητα As Double = 0
    Private ΣυνολικήΠοσότητα As Double = 0

    ''' <summary>
    ''' InitializeComponent runs only after MyBase.New, so the base form exists before its controls
    ''' are set up.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit dispose call frees the container, and the check skips it when
        ' components is Nothing; when disposing is False, only the base form's cleanup runs.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
