' Defines the main window as a Windows Forms form that holds a set of menu items, labels, two
' radio buttons and a timer as form-level fields. The constructor calls InitializeComponent, and
' Dispose releases the components container before the base form does its own cleanup. Every
' control field is declared WithEvents, so Handles clauses can bind event handlers to it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mdi
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing check keeps container cleanup off the finalizer path, and the null test
        ' covers a form that never created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every case, even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FavorableColorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuccessOrFailureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QsnMenuTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QOtr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HindiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Eng As System.Windows.Forms.RadioButton
    Friend WithEvents Hin As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer1 is a Windows Forms timer, so its Tick events run on the UI thread.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents AboutUsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Dim inside a class makes g and bn Private, and both start at zero.
    ''' </summary>
    Dim g, bn As Integer

End Class
