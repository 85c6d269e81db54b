' Declares the designer-maintained half of a Windows Forms form: fields for its panels, link
' labels, picture boxes, rich text boxes, labels, a group box and a timer, plus its constructor
' and disposal logic. Construction runs field initializers, including the TEMP lookup, and then
' InitializeComponent. Dispose frees the component container only on explicit disposal and always
' passes control on to the base Form. Microsoft.Win32 is imported for use by the rest of the
' class.
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Windows7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB runs instance field initializers after the implicit base constructor call and before this
    ''' body, so tempFolder already holds its value when InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form releases its handle and child controls even
        ' if disposing the container throws.
        Try
            ' disposing is True for an explicit Dispose call and False when called from the
            ' finalizer. Managed objects are touched only in the first case. components can be
            ' Nothing, so the check avoids a null dereference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs in both the True and False cases, so the form's own cleanup never
            ' depends on the container.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class bind to these controls with Handles clauses.
    ''' Assigning a new control to one of these fields moves those handlers to the new instance.
    ''' Friend exposes the controls to any code in the same assembly.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel25 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update these
    ''' controls directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' welcomepanel and Aboutpanel are separate Panel fields. Showing or hiding either one affects
    ''' every child control it holds.
    ''' </summary>
    Friend WithEvents welcomepanel As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Aboutpanel As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents QuickRestoreMaker As System.Windows.Forms.LinkLabel
    Friend WithEvents CleanDesktop As System.Windows.Forms.LinkLabel
    Friend WithEvents HandyShortcuts As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel38 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel39 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel40 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel41 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel42 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel43 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel44 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel45 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel46 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' This group of picture boxes uses short lowercase names. As with every field here, none is
    ''' created in this declaration.
    ''' </summary>
    Friend WithEvents vvxml As System.Windows.Forms.PictureBox
    Friend WithEvents vwmv As System.Windows.Forms.PictureBox
    Friend WithEvents vwma As System.Windows.Forms.PictureBox
    Friend WithEvents vtif As System.Windows.Forms.PictureBox
    Friend WithEvents vreg As System.Windows.Forms.PictureBox
    Friend WithEvents vvbs As System.Windows.Forms.PictureBox
    Friend WithEvents vtxt As System.Windows.Forms.PictureBox
    Friend WithEvents vmsc As System.Windows.Forms.PictureBox
    Friend WithEvents vmpeg As System.Windows.Forms.PictureBox
    Friend WithEvents vmp3 As System.Windows.Forms.PictureBox
    Friend WithEvents vlnk As System.Windows.Forms.PictureBox
    Friend WithEvents vjs As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These link labels, like the others declared WithEvents, only respond to clicks through
    ''' handlers that reference them.
    ''' </summary>
    Friend WithEvents Windows7p1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Windows7p2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Welcome As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents About As System.Windows.Forms.LinkLabel
    Friend WithEvents Vistap1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Vistap2 As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel47 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel49 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this a private instance field. Environ reads the TEMP environment
    ''' variable once, when the form is constructed, so later changes to that variable are not
    ''' reflected here.
    ''' </summary>
    Dim tempFolder As String = Environ("TEMP")
End Class
