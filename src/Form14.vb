' Declares the designer half of a Windows Forms window: a Greek-named label, twenty-five word
' labels named as five numbered rows with letters A to E, five group boxes, twenty-five radio
' buttons and two table layout panels. The constructor builds the controls through
' InitializeComponent, and Dispose releases the component container. Fields at the end hold a
' string and six integers that last as long as the form instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because each control field stays Nothing until it is
    ''' created there; new setup code belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Form cleanup still runs even if disposing the
        ' container throws.
        Try
            ' A False disposing flag means the call came from the finalizer, so other managed
            ' objects are left alone; components is also Nothing when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Forwarding the same flag lets the base class apply the same
            ' explicit-versus-finalizer rule to its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events with Handles clauses, and Friend
    ''' opens them to any code in the same assembly.
    ''' </summary>
    Friend WithEvents ΟμάδαLabel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Names follow one pattern, so for row 3 and letter C, "Word" &amp; 3 &amp; "C" &amp; "Label1"
    ''' gives Word3CLabel1.
    ''' </summary>
    Friend WithEvents Word1ALabel1 As System.Windows.Forms.Label
    Friend WithEvents Word1BLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word1CLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word1DLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word1ELabel1 As System.Windows.Forms.Label
    Friend WithEvents Word2ALabel1 As System.Windows.Forms.Label
    Friend WithEvents Word2BLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word2CLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word2DLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word2ELabel1 As System.Windows.Forms.Label
    Friend WithEvents Word3ALabel1 As System.Windows.Forms.Label
    Friend WithEvents Word3BLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word3CLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word3DLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word3ELabel1 As System.Windows.Forms.Label
    Friend WithEvents Word4ALabel1 As System.Windows.Forms.Label
    Friend WithEvents Word4BLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word4CLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word4DLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word4ELabel1 As System.Windows.Forms.Label
    Friend WithEvents Word5ALabel1 As System.Windows.Forms.Label
    Friend WithEvents Word5BLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word5CLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word5DLabel1 As System.Windows.Forms.Label
    Friend WithEvents Word5ELabel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The radio buttons are declared in blocks of five beside each box, 1 to 5 by GroupBox2 up to
    ''' 21 to 25 by GroupBox6; buttons sharing one parent container let only one be checked at a
    ''' time.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel

    ' Variables
    Dim xrm As String
    ''' <summary>
    ''' Dim at class level makes these Private; as Integers they start at 0 and keep their values
    ''' between event handlers until this form instance is gone.
    ''' </summary>
    Dim smk1 As Integer
    Dim smk2 As Integer
    Dim smk3 As Integer
    Dim smk4 As Integer
    Dim smk5 As Integer
    ''' <summary>
    ''' Nothing here ties sumsmk to smk1 through smk5, so it changes only where code assigns it.
    ''' </summary>
    Dim sumsmk As Integer

End Class
