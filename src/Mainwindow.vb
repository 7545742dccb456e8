' Partial class holding the designer-declared fields, constructor and disposal for a Windows Forms
' main window whose controls cover encryption, decryption, key options, file open and save, and an
' about panel. The constructor builds every control through InitializeComponent before anything
' else can use the fields, and Dispose later tears the same objects down through the components
' container and the base form. Three private fields keep per-window mouse state next to the
' control fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mainwindow
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause on these fields receive their events;
    ''' assigning a new control to such a field detaches those handlers from the old control and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents y2NumValue As System.Windows.Forms.TextBox
    Friend WithEvents wNumValue As System.Windows.Forms.TextBox
    Friend WithEvents Protectionlevel1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Powerlevel As System.Windows.Forms.TrackBar
    Friend WithEvents PowerStatus As System.Windows.Forms.Label
    Friend WithEvents SpaceNumValue As System.Windows.Forms.TextBox
    Friend WithEvents SpChar19 As System.Windows.Forms.TextBox
    Friend WithEvents SpChar18 As System.Windows.Forms.TextBox
    Friend WithEvents SpChar17 As System.Windows.Forms.TextBox
    Friend WithEvents SpChar28 As System.Windows.Forms.TextBox
    Friend WithEvents DecryptionPanel As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents DecryptButton As System.Windows.Forms.Button
    Friend WithEvents DecryptedText As System.Windows.Forms.RichTextBox
    Friend WithEvents EncryptedText As System.Windows.Forms.RichTextBox
    Friend WithEvents AboutTab As System.Windows.Forms.Button
    Friend WithEvents OpenFileWindow As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileWindow As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SpChar29 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents LoadedFileStats As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents AboutPanel As System.Windows.Forms.Panel
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents OpenTextFile As System.Windows.Forms.Button
    Friend WithEvents SaveTextFile As System.Windows.Forms.Button
    Friend WithEvents SaveTextFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenTextFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DonateLink As System.Windows.Forms.LinkLabel
    Friend WithEvents RefreshKeys As System.Windows.Forms.Button
    Friend WithEvents SaveKeyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents MainStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents EncryptionTime As System.Windows.Forms.Timer
    Friend WithEvents protectionlevel3 As System.Windows.Forms.ProgressBar
    Friend WithEvents protectionlevel2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Use2ndAlgoKeys As System.Windows.Forms.CheckBox
    Friend WithEvents AlgoBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents NumtoWord8 As System.Windows.Forms.TextBox
    Friend WithEvents NumtoWord0 As System.Windows.Forms.TextBox
    Friend WithEvents NumtoWord7 As System.Windows.Forms.TextBox
    Friend WithEvents NumtoWord9 As System.Windows.Forms.TextBox
    Friend WithEvents NumtoWord6 As System.Windows.Forms.TextBox
    Friend WithEvents NumtoWord1 As System.Windows.Forms.TextBox
    Friend WithEvents NumtoWord5 As System.Windows.Forms.TextBox
    Friend WithEvents NumtoWord2 As System.Windows.Forms.TextBox
    Friend WithEvents NumtoWord4 As System.Windows.Forms.TextBox
    Friend WithEvents NumtoWord3 As System.Windows.Forms.TextBox
    Friend WithEvents DecryptionTime As System.Windows.Forms.Timer
    Friend WithEvents MD5HashPreview As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents MinimizeButton As System.Windows.Forms.Button

    ''' <summary>
    ''' No initializer is given, so these start as False and 0 for each new window and keep their
    ''' values for the life of that form instance.
    ''' </summary>
    Private MoveMouseDown As Boolean
    Private MoveX As Single
    Private MoveY As Single

    ''' <summary>
    ''' InitializeComponent must run first because every control field is Nothing until it creates
    ''' them; any setup that touches a control belongs after that call, or it will throw a
    ''' NullReferenceException.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base form is disposed even when disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be finalized, so the container is only released on an explicit
            ' Dispose; it can also be Nothing if no component was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases the window handle and its child controls here, so this must
            ' run on every path, including after an exception.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
