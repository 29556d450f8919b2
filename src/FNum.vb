' Drives a card-reading form. On load it sizes itself inside the Mdi form, picks fonts from the
' Eng option, copies Mdi's Label3 text into Mbl, closes UserInformation, shows the sign through
' ShowSunSign and enables Panel1 for the shuffle prompt. After that, each Timer1 tick calls card,
' which passes a value and this form to ShowCard, and makes Panel2 visible. Load reads Mdi's
' labels and checkbox, so they must hold their values before this form is shown.
Imports System.Data.OleDb
Imports System.Windows
Imports System.Windows.Forms
Imports System


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FNum
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for designer components, released in Dispose.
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
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SplitContainer9 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Qsn As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer10 As System.Windows.Forms.SplitContainer
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' Holds the clock second read on each tick; its parity picks which card value is shown.
    ''' </summary>
    Dim tm As Integer
    ''' <summary>
    ''' c is shown on even seconds and c1 on odd ones; both start at 0.
    ''' </summary>
    Dim c As Integer = 0
    Dim c1 As Integer = 0
    Dim CrdNo As Integer = 0
    Dim m As Integer = 0
    Dim m1 As Integer = 0
    Dim k As Integer = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container may be Nothing, so it is checked first; the base Dispose runs whether or
        ' not disposing is true.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub FNum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A Label9 text of "0" shows both prompt labels; any other value turns Label5 into a
            ' wait message and hides Label4.
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If

            ' Leaves a margin inside the Mdi window: for a 1024 by 768 Mdi form this one becomes
            ' 984 wide and 688 high.
            Me.Height = Mdi.Size.Height - 80
            Me.Width = Mdi.Size.Width - 40

            ' English uses one font pair; otherwise only the answer box font changes.
            If Mdi.Eng.Checked = True Then
                Qsn.Font = New Font("Nina", 9.75, FontStyle.Bold)
                RichTextBox1.Font = New Font("Arial", 12.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else
                ' The question keeps its designer caption and font, as no Hindi caption exists for
                ' it; only the answer is drawn with the FS Hindi font.
                RichTextBox1.Font = New Font("FS Hindi", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            End If
            Mbl.Text = Mdi.Label3.Text
            ' Keeps the shuffle prompt above any overlapping controls.
            Label4.BringToFront()

            UserInformation.Close()

            ShowSunSign(Me, Sign)

            Label4.Text = "Click On The Deck To Shuffle"
            ' Panel1 is enabled last, so if any earlier step throws, the message box appears and
            ' the deck keeps its designer setting.
            Panel1.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PPisces_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAries.MouseHover, PTaurus.MouseHover, PGemini.MouseHover, PCancer.MouseHover, PLeo.MouseHover, PVirgo.MouseHover, PLibra.MouseHover, PScorpio.MouseHover, PSagittarius.MouseHover, PCapricorn.MouseHover, PAquarius.MouseHover, PPisces.MouseHover
        ' The cursor is set on Panel1, not on the hovered box, so the hand shows across the whole
        ' panel.
        Panel1.Cursor = Cursors.Hand
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            tm = DateTime.Now.Second
            ' At 12:30:32 the second is 32, which is even, so card(c) runs; one second later
            ' card(c1) runs.
            If tm Mod 2 = 0 Then
                Call card(c)
                Panel2.Visible = True
            Else
                Call card(c1)
                Panel2.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub card(ByVal vlu As Integer)
        ' Passes this form so ShowCard can reach its controls.
        ShowCard(Me, vlu)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Passes sender and e on unchanged, so CardShuffle's handler does all the work.
        CardShuffle.LinkLabel1_LinkClicked(sender, e)
    End Sub
End Class
