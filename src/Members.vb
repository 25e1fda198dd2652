Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports System.Security.Cryptography
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Members
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DistancesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClubAbrev As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents RaceResultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RaceResultsTableAdapter As VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter
    Friend WithEvents BenzingLivePanel As System.Windows.Forms.Panel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CombinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CombinesTableAdapter As VelriRel.DataSet1TableAdapters.CombinesTableAdapter
    Friend WithEvents ClockUsedComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Fields declared with Dim at class level are Private instance fields. Each open Members form
    ''' keeps its own copy.
    ''' </summary>
    Dim lbtVector() As Byte = {&HD7, &H3, &H2D, &H1D, &H0, &H4C, &HAD, &H3B}
    Dim lscryptoKey As String = ""
    ''' <summary>
    ''' This is a public, unvalidated field. Any caller can set it, and it starts as Nothing until
    ''' something assigns it.
    ''' </summary>
    Public CurrentQuery As String

    ''' <summary>
    ''' InitializeComponent must run before any control or adapter field is used. Until it runs,
    ''' every WithEvents field is Nothing, and the Handles clauses only attach when those fields are
    ''' assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form releases its window handle and controls even
        ' if disposing the component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed objects such
            ' as the container must not be touched. The container is Nothing when the designer
            ' created no components that need it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs last so that designer components are released before the form's own handle
            ' is destroyed.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
