' Declares part of the main window: its designer-managed controls, a few per-instance fields, the
' constructor and disposal. The controls are declared WithEvents so that handlers using Handles
' clauses attach once the fields are assigned. The constructor must build the controls before any
' of them is used. Dispose releases the component container and then always hands off to the base
' form.
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The numbered Col and Color groups each pair a text box, a colour panel and a button.
    ''' WithEvents fields stay Nothing until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents pnlCol6 As System.Windows.Forms.Panel
    Friend WithEvents pnlCol5 As System.Windows.Forms.Panel
    Friend WithEvents btnCol6 As System.Windows.Forms.Button
    Friend WithEvents btnCol5 As System.Windows.Forms.Button
    Friend WithEvents txtCol6 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtCol8 As System.Windows.Forms.TextBox
    Friend WithEvents txtCol7 As System.Windows.Forms.TextBox
    Friend WithEvents pnlCol8 As System.Windows.Forms.Panel
    Friend WithEvents pnlCol7 As System.Windows.Forms.Panel
    Friend WithEvents btnCol8 As System.Windows.Forms.Button
    Friend WithEvents btnCol7 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents pnlCol9 As System.Windows.Forms.Panel
    Friend WithEvents btnCol9 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtCol9 As System.Windows.Forms.TextBox
    Friend WithEvents txtColor8 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents pnlColor8 As System.Windows.Forms.Panel
    Friend WithEvents btnColor8 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtColor9 As System.Windows.Forms.TextBox
    Friend WithEvents pnlColor9 As System.Windows.Forms.Panel
    Friend WithEvents btnColor9 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents pnlCol10 As System.Windows.Forms.Panel
    Friend WithEvents btnCol10 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtCol10 As System.Windows.Forms.TextBox
    Friend WithEvents btnOpen As System.Windows.Forms.Button

    ''' <summary>
    ''' Starts as an empty string on every new form instance, so readers of this field must handle
    ''' that initial value.
    ''' </summary>
    Private saveFilePath As String = ""
    ''' <summary>
    ''' Fixed text built once per form instance. It has a header naming the *.elzip pattern, then a
    ''' tab-separated table of eight image names with pixel size, tile direction (H or V) and PNG
    ''' type. Each _h row pairs with a _v row of the same height, for example menubar_h at 24x24 and
    ''' menubar_v at 98x24.
    ''' </summary>
    Private files_txt As String = "*.elzip" & vbCrLf & _
                             "---------------------------------------------------------------------" & vbCrLf & vbCrLf & _
                             "FileName" & vbTab & vbTab & "Resolution" & vbTab & "Tile" & vbTab & vbTab & "FileExtension" & vbCrLf & _
                             "=====================================================================" & vbCrLf & vbCrLf & _
                             "menubar_h" & vbTab & vbTab & "24x24" & vbTab & vbTab & "H" & vbTab & vbTab & "PNG" & vbCrLf & _
                             "menubar_v" & vbTab & vbTab & "98x24" & vbTab & vbTab & "V" & vbTab & vbTab & "PNG" & vbCrLf & _
                             "toolbar_h" & vbTab & vbTab & "25x25" & vbTab & vbTab & "H" & vbTab & vbTab & "PNG" & vbCrLf & _
                             "toolbar_v" & vbTab & vbTab & "25x25" & vbTab & vbTab & "V" & vbTab & vbTab & "PNG" & vbCrLf & _
                             "switchbar_h" & vbTab & vbTab & "25x25" & vbTab & vbTab & "H" & vbTab & vbTab & "PNG" & vbCrLf & _
                             "switchbar_v" & vbTab & vbTab & "120x25" & vbTab & vbTab & "V" & vbTab & vbTab & "PNG" & vbCrLf & _
                             "statusbar_h" & vbTab & vbTab & "22x22" & vbTab & vbTab & "H" & vbTab & vbTab & "PNG" & vbCrLf & _
                             "statusbar_v" & vbTab & vbTab & "150x22" & vbTab & vbTab & "V" & vbTab & vbTab & "PNG" & vbCrLf & _
                             vbCrLf & "---------------------------------------------------------------------" & vbCrLf & _
                             "EL LAN Messenger v3" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "  jqr"


    ''' <summary>
    ''' Combines the user's temp path with a fixed subfolder name. Only the path string is built
    ''' here; no folder is created.
    ''' </summary>
    Private tmpFolder As String = Path.GetTempPath & "\" & "zensalix"
    ''' <summary>
    ''' Plain per-instance integers: LayoutVersion starts at 2 and incorrect_layout_version at 0.
    ''' </summary>
    Private LayoutVersion As Integer = 2
    Private incorrect_layout_version As Integer = 0

    ''' <summary>
    ''' InitializeComponent has to run first, because until then every control field is Nothing and
    ''' any access would throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose runs even if disposing the
        ' component container throws.
        Try
            ' The container is released only on explicit disposal, when disposing is True. On a
            ' finalizer call, other managed objects are left alone, and a form with no container
            ' skips this step.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
