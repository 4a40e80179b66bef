' Declares the main form's state: public application text fields, cached input strings, the Num1
' and Set1 values, readiness flags for timers, and a WithEvents field for every control and
' component. The constructor runs InitializeComponent, which builds the controls and assigns them
' to these fields. Dispose releases the components container before the base form cleans up.
Imports System.Xml
Imports System.IO
Imports System.Media

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '// variables for register values //
    Public CompanyFolder As String = "BelteZo"
    ''' <summary>
    ''' These are public mutable fields with initializers, so each Form1 instance starts with these
    ''' texts, and other code may overwrite them before they are read.
    ''' </summary>
    Public AppFolder As String = "eDiceDE"
    Public AppTitle As String = "eDice Developer's Edition"
    Public AppVersion As String = "1.0.0b"
    Public AppCopyright As String = "2012 © BelteZo"
    Public AppDescription As String = "This special version of eDice is designed exclusively for software developers.  It allows the user to easily generate a number of unique, random activation keys in the form of their choice."

    '// declare variable for supporting XML file // 
    Public settingsxml0 As String


    '// declare variables for inputs in last file-opened //
    Dim input1 As String
    Dim input2 As String
    Dim input3 As String
    Dim input4 As String
    Dim input5 As String
    Dim input6 As String
    Dim input7 As String
    ''' <summary>
    ''' Num1 and Set1 are typed As Object, so each starts as a boxed Integer 0 and can later hold a
    ''' value of any type; operations on them are resolved at run time rather than at compile time.
    ''' </summary>
    Dim Num1 As Object = 0
    Dim Set1 As Object = 0

    '// declare variables for timers in resize functions //
    Private Ready0 As Boolean = False
    ''' <summary>
    ''' The flags start differently: Ready0 and Ready1 begin False while Ready2 begins True, so any
    ''' check on Ready2 passes before anything has set it.
    ''' </summary>
    Private Ready1 As Boolean = False
    Private Ready2 As Boolean = True

    ''' <summary>
    ''' Every control field below stays Nothing until InitializeComponent assigns it, so that call
    ''' must come first and nothing may touch a control before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is True only for an explicit Dispose call; on the finalizer path, managed
            ' objects must not be touched. components stays Nothing when the form owns no
            ' container-managed components, hence the null check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running in Finally makes the base form release its handle and child controls even if
            ' disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these fields, and assigning a new
    ''' object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents InputBox7 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox6 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox4 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox5 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox3 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox2 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can read and change
    ''' controls directly.
    ''' </summary>
    Friend WithEvents InputT1 As System.Windows.Forms.Timer
    Friend WithEvents OptionT1 As System.Windows.Forms.Timer
    Friend WithEvents GenButton1 As System.Windows.Forms.Button
    Friend WithEvents PassBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MaxBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxT As System.Windows.Forms.PictureBox
    Friend WithEvents IntT1 As System.Windows.Forms.Timer
    Friend WithEvents TestT1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SeparateBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SetsBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GenT1 As System.Windows.Forms.Timer
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label0a As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the timers, a BackgroundWorker raises DoWork on a thread-pool thread; control updates
    ''' belong in ProgressChanged or RunWorkerCompleted, which are raised on the UI thread when the
    ''' work is started from it.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents CancelButton1 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CombineBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LenBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label0b As System.Windows.Forms.Label
    Friend WithEvents LabelT1 As System.Windows.Forms.Timer
    Friend WithEvents Label0c As System.Windows.Forms.Label
    Friend WithEvents ValidPBox1 As System.Windows.Forms.PictureBox

End Class
