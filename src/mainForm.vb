' Declares the main window's form class and the state it shares across its members. The
' constructor builds the controls, and Dispose releases the component container before handing off
' to the base form. Control fields are declared WithEvents so handlers can attach through Handles
' clauses. The declarations region holds two parallel sets of OLE DB state (con/conb, ds/dsb,
' da/dab, grouparray/grouparrayb, inc/incb) for use by the class's other members.
Imports System.Data
Imports System.Data.OleDb
Imports System.Resources
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first, so that the control fields are assigned before anything
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, where managed objects must
        ' not be touched. components stays Nothing when the designer added no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not the container was disposed, so the form's own
        ' resources are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields stay Nothing until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents infobox9 As System.Windows.Forms.TextBox
    Friend WithEvents infobox10 As System.Windows.Forms.TextBox
    Friend WithEvents infobox12 As System.Windows.Forms.TextBox
    Friend WithEvents infobox13 As System.Windows.Forms.TextBox
    Friend WithEvents infobox14 As System.Windows.Forms.TextBox
    Friend WithEvents infobox15 As System.Windows.Forms.TextBox
    Friend WithEvents infobox17 As System.Windows.Forms.TextBox
    Friend WithEvents infobox16 As System.Windows.Forms.TextBox
    Friend WithEvents infobox18 As System.Windows.Forms.TextBox
    Friend WithEvents infobox19 As System.Windows.Forms.TextBox
    Friend WithEvents Labela3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The buttona, Titlea, GroupBoxa and most Labela fields are TextBox controls despite their
    ''' names. Only Labela3 is a Label.
    ''' </summary>
    Friend WithEvents buttona5 As System.Windows.Forms.TextBox
    Friend WithEvents buttona4 As System.Windows.Forms.TextBox
    Friend WithEvents buttona3 As System.Windows.Forms.TextBox
    Friend WithEvents buttona2 As System.Windows.Forms.TextBox
    Friend WithEvents buttona1 As System.Windows.Forms.TextBox
    Friend WithEvents buttona6 As System.Windows.Forms.TextBox
    Friend WithEvents Titlea1 As System.Windows.Forms.TextBox
    Friend WithEvents Titlea2 As System.Windows.Forms.TextBox
    Friend WithEvents Titlea4 As System.Windows.Forms.TextBox
    Friend WithEvents Titlea3 As System.Windows.Forms.TextBox
    Friend WithEvents Titlea5 As System.Windows.Forms.TextBox
    Friend WithEvents Titlea9 As System.Windows.Forms.TextBox
    Friend WithEvents Titlea8 As System.Windows.Forms.TextBox
    Friend WithEvents Titlea7 As System.Windows.Forms.TextBox
    Friend WithEvents Titlea6 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxa5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxa4 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxa3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxa2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxa1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxa8 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxa7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxa6 As System.Windows.Forms.TextBox
    Friend WithEvents Labela15 As System.Windows.Forms.TextBox
    Friend WithEvents Labela14 As System.Windows.Forms.TextBox
    Friend WithEvents Labela13 As System.Windows.Forms.TextBox
    Friend WithEvents Labela12 As System.Windows.Forms.TextBox
    Friend WithEvents Labela11 As System.Windows.Forms.TextBox
    Friend WithEvents Labela16 As System.Windows.Forms.TextBox
    Friend WithEvents Labela18 As System.Windows.Forms.TextBox
    Friend WithEvents Labela17 As System.Windows.Forms.TextBox
    Friend WithEvents ExportDbAsXlsexcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents infobox20 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

#Region "Declarations"
    ''' <summary>
    ''' VB array bounds are upper indices, so each array holds 100 rows (0 to 99) by 4 columns (0 to
    ''' 3).
    ''' </summary>
    Dim grouparray(99, 3) As String
    Dim grouparrayb(99, 3) As String
    Dim documentTitle As String
    ''' <summary>
    ''' All three counters start at 0.
    ''' </summary>
    Dim inc, incb, MaxRows As Integer
    ''' <summary>
    ''' Both connections are created without a connection string, and one must be set before Open
    ''' succeeds.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim conb As New OleDbConnection
    Dim ds As New DataSet
    Dim dsb As New DataSet
    ''' <summary>
    ''' The adapters are only declared, so they are Nothing until assigned.
    ''' </summary>
    Dim da, dab As OleDbDataAdapter
    Dim sql As String
    ''' <summary>
    ''' total defaults to 0 and rec is set to 0 explicitly.
    ''' </summary>
    Dim total As Integer, rec As Integer = 0
    Dim sqlOrder As String
#End Region


#Region "Printer Functions"
#End Region
End Class
