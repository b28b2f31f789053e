Imports Janus.Windows.GridEX
Imports Microsoft.Office.Interop.Outlook
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private visibilita As Integer = 0
    '--------------------------------------------------------------------------------------
    Public RemotePath As String = "http://updates.example/UpdatesFolder/Rubrica"
    '--------------------------------------------------------------------------------------
    Public RemoteIPPing As String = "http://ping.example"

    ''' <summary>
    ''' InitializeComponent creates and wires every control field declared below, and all of them
    ''' are Nothing until it returns. Any setup code that touches a control, binding source or table
    ''' adapter must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing flag is False when Dispose is reached from the finalizer, and other
            ' managed objects may already be finalized by then. So the container is disposed only
            ' on an explicit Dispose. The components field stays Nothing when the designer has
            ' placed no non-visual components, hence the null check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This call stays in Finally and runs last, so the base Form always releases its
            ' window handle and child controls, even when disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FilterEditor1 As Janus.Windows.FilterEditor.FilterEditor
    Friend WithEvents FilterEditor2 As Janus.Windows.FilterEditor.FilterEditor
    Friend WithEvents btnStampaSelez As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCancellaMultipla As Janus.Windows.EditControls.UIButton
    Friend WithEvents Cellulare_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContattoAziendeContattiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
