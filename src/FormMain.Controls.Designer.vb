<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control field below starts as Nothing. Any statement that reads or wires a control
    ''' must come after InitializeComponent, or it throws a NullReferenceException. The designer
    ''' regenerates this class, so hand-written logic is kept out of it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is always disposed, even if disposing the component
        ' container throws. Without it, the window handle and the child controls could be left
        ' undisposed.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' may already be finalized, so the container is touched only on an explicit Dispose.
            ' It can also be Nothing when the form holds no components that need the container,
            ' which is why it is checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs last so the container is released before the form tears down its
            ' own handle and controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox6B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6R As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox5B As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB1 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox1B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB5 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox5G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5R As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox9B As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BlueDataHex As System.Windows.Forms.TextBox
    Friend WithEvents GreenDataHex As System.Windows.Forms.TextBox
    Friend WithEvents RedDataHex As System.Windows.Forms.TextBox
    Friend WithEvents BluePicture As System.Windows.Forms.PictureBox
    Friend WithEvents GreenPicture As System.Windows.Forms.PictureBox
    Friend WithEvents RedPicture As System.Windows.Forms.PictureBox
    Friend WithEvents BlueData As System.Windows.Forms.TextBox
    Friend WithEvents GreenData As System.Windows.Forms.TextBox
    Friend WithEvents RedData As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The red, green and blue trackbars are declared with the hue, saturation and value trackbars
    ''' further down. Each trackbar is paired with a Data text box and a Picture box of the same
    ''' prefix, so renaming one member of a set breaks that pairing.
    ''' </summary>
    Friend WithEvents RedBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BlueBar As System.Windows.Forms.TrackBar
    Friend WithEvents GreenBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents PanelRGB11 As System.Windows.Forms.Panel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox11B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11R As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents PanelRGB10 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox10B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB9 As System.Windows.Forms.Panel
    Friend WithEvents TextBox9G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9R As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox12B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12G As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB12 As System.Windows.Forms.Panel
    Friend WithEvents TextBox12R As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update these controls
    ''' directly without Invoke. A long-running handler will freeze the form while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents HuePicture As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents HueBar As System.Windows.Forms.TrackBar
    Friend WithEvents HueData As System.Windows.Forms.TextBox
    Friend WithEvents ValueData As System.Windows.Forms.TextBox
    Friend WithEvents SatData As System.Windows.Forms.TextBox
    Friend WithEvents ValuePicture As System.Windows.Forms.PictureBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents ValueBar As System.Windows.Forms.TrackBar
    Friend WithEvents SatPicture As System.Windows.Forms.PictureBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents SatBar As System.Windows.Forms.TrackBar
End Class
