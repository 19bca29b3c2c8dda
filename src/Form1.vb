' Declares the designer-maintained part of the main window. It holds the control fields: mail
' address boxes, an SMTP login, a password and an SSL option, plus toolbar buttons for opening and
' closing a hive, backing up a drive and choosing a language, along with a file dialog and an
' error provider. Because every control field is declared WithEvents, handlers can attach to them
' with Handles clauses. The Dispose override frees the designer's component container before the
' base form does its own cleanup. The fields at the end keep a font, a stream reader, a page
' counter, a collection and a hive reader alive between event calls.
Imports System
Imports System.Management
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.IO
Imports System.Drawing.Printing
Imports System.Security.AccessControl
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, where disposing is True, and
        ' only when the designer actually created it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own window and its child controls are
        ' released even when there is no container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtSMTPLogin As System.Windows.Forms.TextBox
    Friend WithEvents chkEnableSSL As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtSMTPPassword As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblSalesChannel As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnOpenHive As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtKeyInfo As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tsbtnCloseHive As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnBackupDrive As System.Windows.Forms.ToolStripButton
    Friend WithEvents tscmbLanguageSelection As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator

#Region "Globals"
    ''' <summary>
    ''' Declaring these with Dim at class level makes them private, and their values persist across
    ''' separate event handler invocations on the same form instance.
    ''' </summary>
    Dim verdana10Font As Font
    Dim reader As StreamReader
    Dim pageCounter As Long
    Dim cfgProducts As Collection

    ''' <summary>
    ''' A single reader instance is held here, so whatever one handler sets up remains available to
    ''' later handlers until the field is replaced.
    ''' </summary>
    Dim HiveReader As RegistryHiveReader

#End Region
End Class
