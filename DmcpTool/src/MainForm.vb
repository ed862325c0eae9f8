' Holds the program's main window and its entry point. Main starts a message loop on a new
' instance of this form. The constructor turns on visual styles, pumps pending messages and
' applies a culture from the command line before the controls are built. The class also keeps
' shared settings that every instance sees: the serial-port settings file name, two parameter-info
' tables and a retry count.
Imports CompoWay

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' WithEvents lets handlers bind to these menu items with Handles clauses instead of AddHandler
    ''' calls.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Declared without an instance, so it stays Nothing until something assigns a Form2 to it.
    ''' </summary>
    Public dlgSpetialSetting As DmcpTool.Form2
    'File name for com port setting.
    Public Shared FNAME_COMPORT_SETTING As String = "S8M.INI"
    Public OpenParameterFile As String = "" 'コマンドライン引数で指定されたパラメータファイル

    ''' <summary>
    ''' Declared without an instance, so it is Nothing until assigned. Code that uses it must check
    ''' for Nothing or run only after it has been set.
    ''' </summary>
    Public Com As CompoWay.Com
    Public ApplicationTitle As String
    ''' <summary>
    ''' Both tables are Shared, so every MainForm instance reads and writes the same arrays. They
    ''' are Nothing until allocated.
    ''' </summary>
    Public Shared COM_PARAM_INFO() As ParamInfo
    Public Shared UNIT_PARAM_INFO() As ParamInfo
    ''' <summary>
    ''' Shared and writable, so a change here applies to every instance from then on.
    ''' </summary>
    Public Shared RETRY_COUNT As Integer = 8

    ''' <summary>
    ''' Order matters: visual styles must be enabled before any control handle is created, and the
    ''' culture must be set before InitializeComponent so that culture-dependent resources read
    ''' while the controls are built use it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '
        ' Windows フォーム デザイナ サポートに必要です。
        '
        System.Windows.Forms.Application.EnableVisualStyles()
        ' Processes any window messages already queued before the culture is applied and the
        ' controls are built.
        Application.DoEvents()
        MyResource.SetCultureByCommandLine()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The designer's component container is released only when disposing is True, meaning an
    ''' explicit Dispose call. The base class is always called so the window handle is freed either
    ''' way.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs even when disposing is False, so the base form still frees its own unmanaged
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Public, unlike most controls here, so code outside the assembly can also read or change this
    ''' box.
    ''' </summary>
    Public WithEvents TextBox1_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2_1 As System.Windows.Forms.Label
    Friend WithEvents Label2_2 As System.Windows.Forms.Label
    Friend WithEvents Label2_3 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label2_4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label2_5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' The tab control that holds TabPage1 and TabPage2.
    ''' </summary>
    Friend WithEvents Tab As System.Windows.Forms.TabControl
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Public, like TextBox1_4, so it can be reached from outside the form.
    ''' </summary>
    Public WithEvents TextBox1_3 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label2_6 As System.Windows.Forms.Label
    Friend WithEvents Label2_7 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' An Integer defaults to 0, so range checking runs in normal mode unless something sets this
    ''' to 1.
    ''' </summary>
    Public nRangeCheckMode As Integer  ' 0=normal  1=check off

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for clipboard, drag-and-drop and common
    ''' dialogs. Application.Run blocks until the form is closed.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New MainForm())
    End Sub

    ''' <summary>
    ''' Private and not initialized here, so it is Nothing until first assigned.
    ''' </summary>
    Private prev_input_text As String

End Class
