Imports System.Data.OleDb
Imports System.Windows
Imports System.Windows.Forms
Imports System


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FNum
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the non-control components that Dispose releases. It stays Nothing unless
    ''' InitializeComponent creates it, so Dispose checks for Nothing before using it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents P18 As System.Windows.Forms.PictureBox
    Friend WithEvents P17 As System.Windows.Forms.PictureBox
    Friend WithEvents P16 As System.Windows.Forms.PictureBox
    Friend WithEvents P15 As System.Windows.Forms.PictureBox
    Friend WithEvents P14 As System.Windows.Forms.PictureBox
    Friend WithEvents P13 As System.Windows.Forms.PictureBox
    Friend WithEvents P1 As System.Windows.Forms.PictureBox
    Friend WithEvents P2 As System.Windows.Forms.PictureBox
    Friend WithEvents P3 As System.Windows.Forms.PictureBox
    Friend WithEvents P4 As System.Windows.Forms.PictureBox
    Friend WithEvents P5 As System.Windows.Forms.PictureBox
    Friend WithEvents P6 As System.Windows.Forms.PictureBox
    Friend WithEvents P7 As System.Windows.Forms.PictureBox
    Friend WithEvents P8 As System.Windows.Forms.PictureBox
    Friend WithEvents P9 As System.Windows.Forms.PictureBox
    Friend WithEvents P10 As System.Windows.Forms.PictureBox
    Friend WithEvents P11 As System.Windows.Forms.PictureBox
    Friend WithEvents P12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so Tick handlers can update ProgressBar1
    ''' and the labels directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SplitContainer9 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Qsn As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer10 As System.Windows.Forms.SplitContainer
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' This is form-level state that keeps its value between events for the life of the form. tm
    ''' starts at 0 by default, and the other counters start at 0 explicitly. k alone starts at 1.
    ''' </summary>
    Dim tm As Integer
    Dim c As Integer = 0
    Dim c1 As Integer = 0
    Dim CrdNo As Integer = 0
    Dim m As Integer = 0
    Dim m1 As Integer = 0
    Dim k As Integer = 1

    ''' <summary>
    ''' Every control field is Nothing until InitializeComponent runs, so code that touches a
    ''' control must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from the finalizer, and managed objects must not
        ' be touched. Only the True path releases components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must still run on both paths, because it releases the window handle and
        ' the child controls.
        MyBase.Dispose(disposing)
    End Sub
    ' PLACEHOLDER: the Favorable Number and Colors issue writes these.
    Public Sub card(ByVal vlu As Integer)
    End Sub
    Public Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
