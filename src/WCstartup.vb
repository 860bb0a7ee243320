' Declares, as a Windows Forms form, the buttons, labels, text boxes, check boxes, progress bars,
' error providers, a combo box, a notify icon and two background workers that make up the window,
' plus three private fields for shared state. The constructor builds the controls through
' InitializeComponent, and the Dispose override releases the component container before handing
' off to the base form.
Imports System.io
Imports System.Threading
Imports Microsoft.Win32
Imports Microsoft.Win32.SafeHandles
Imports System.Security.Permissions
Imports System.Security.Cryptography
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class WCstartup
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler bound to them with a Handles
    ''' clause is attached or detached whenever the field is assigned.
    ''' </summary>
    Friend WithEvents ButtonDesktopUnlock As System.Windows.Forms.Button
    Friend WithEvents ButtonDesktopLock As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxPassword As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents passwordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents confirmPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonPassword As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ButtonRemovePass As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonUnlockCD As System.Windows.Forms.Button
    Friend WithEvents ButtonLockCD As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonUnlockDrive As System.Windows.Forms.Button
    Friend WithEvents ButtonLockDrive As System.Windows.Forms.Button
    Friend WithEvents ComboBoxDrives As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonPcCleaner As System.Windows.Forms.Button
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' DoWork of a BackgroundWorker runs on a thread-pool thread, so controls such as the progress
    ''' bars may only be touched from ProgressChanged or RunWorkerCompleted.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelProcessing As System.Windows.Forms.Label
    Friend WithEvents LabelOS As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents LabelBrowser As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label4 As System.Windows.Forms.Label

    ''' <summary>
    ''' These start as Nothing, Nothing and False until some code assigns them.
    ''' </summary>
    Dim bodytext As String
    Dim subtext As String
    Dim _success As Boolean

    ''' <summary>
    ''' InitializeComponent must run before anything reads the control fields, since each stays
    ''' Nothing until it is created there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if releasing the container throws.
        Try
            ' disposing is False when the call comes from the finalizer, where managed objects
            ' must not be touched; components stays Nothing if no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
