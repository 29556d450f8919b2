' Sets up a card-reading screen from the state of the Mdi form and then shows a card on a timer.
' On load it copies settings from Mdi: which labels are shown, the form size, fonts chosen by the
' Eng menu item, and the Mbl text. It closes UserInformation, draws the sun sign and enables
' Panel1 for shuffling. Each Timer1 tick passes c or c1 through card to ShowCard and shows Panel2.
' Link clicks are handed on to CardShuffle.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FClr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the seconds part of the clock read at each tick; whether it is odd or even picks c or
    ''' c1.
    ''' </summary>
    Dim tm As Integer
    ''' <summary>
    ''' c and c1 are the card values that Timer1_Tick passes to ShowCard, and both start at 0.
    ''' </summary>
    Dim c As Integer = 0
    Dim c1 As Integer = 0
    Dim k As Integer = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents P18 As Windows.Forms.PictureBox
    Friend WithEvents P17 As Windows.Forms.PictureBox
    Friend WithEvents P16 As Windows.Forms.PictureBox
    Friend WithEvents P15 As Windows.Forms.PictureBox
    Friend WithEvents P14 As Windows.Forms.PictureBox
    Friend WithEvents P13 As Windows.Forms.PictureBox
    Friend WithEvents P1 As Windows.Forms.PictureBox
    Friend WithEvents P2 As Windows.Forms.PictureBox
    Friend WithEvents P3 As Windows.Forms.PictureBox
    Friend WithEvents P4 As Windows.Forms.PictureBox
    Friend WithEvents P5 As Windows.Forms.PictureBox
    Friend WithEvents P6 As Windows.Forms.PictureBox
    Friend WithEvents P7 As Windows.Forms.PictureBox
    Friend WithEvents P8 As Windows.Forms.PictureBox
    Friend WithEvents P9 As Windows.Forms.PictureBox
    Friend WithEvents P10 As Windows.Forms.PictureBox
    Friend WithEvents P11 As Windows.Forms.PictureBox
    Friend WithEvents P12 As Windows.Forms.PictureBox
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents SplitContainer7 As Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer8 As Windows.Forms.SplitContainer
    Friend WithEvents Timer1 As Windows.Forms.Timer
    Friend WithEvents SplitContainer9 As Windows.Forms.SplitContainer
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents Qsn As Windows.Forms.Label
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents SplitContainer10 As Windows.Forms.SplitContainer
    Friend WithEvents LinkLabel1 As Windows.Forms.LinkLabel

    Private Sub FClr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' When Mdi.Label9 reads "0", both labels are shown. Otherwise Label5 shows a wait
            ' message and Label4 is hidden.
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If

            ' Fits the form inside Mdi with margins. For example, an Mdi of 1024 by 768 gives a
            ' form 984 wide and 688 high.
            Me.Height = Mdi.Size.Height - 80
            Me.Width = Mdi.Size.Width - 40

            If Mdi.Eng.Checked = True Then
                Qsn.Font = New Font("Nina", 9.75, FontStyle.Bold)
                RichTextBox1.Font = New Font("Arial", 12.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else
                ' The question keeps its designer caption and font, as no Hindi caption exists for
                ' it; only the answer is drawn with the FS Hindi font.
                RichTextBox1.Font = New Font("FS Hindi", 15.4, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            End If
            Mbl.Text = Mdi.Label3.Text
            Label4.BringToFront()

            UserInformation.Close()

            ShowSunSign(Me, Sign)

            ' This overwrites Label4's text after the branch above, so only its Visible setting
            ' from that branch survives. Panel1 is enabled only if every earlier step succeeded;
            ' an exception skips this and just shows its message.
            Label4.Text = "Click On The Deck To Shuffle"
            Panel1.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all twelve sign picture boxes, and it changes Panel1's cursor rather than
    ''' the hovered box's.
    ''' </summary>
    Private Sub PPisces_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAries.MouseHover, PTaurus.MouseHover, PGemini.MouseHover, PCancer.MouseHover, PLeo.MouseHover, PVirgo.MouseHover, PLibra.MouseHover, PScorpio.MouseHover, PSagittarius.MouseHover, PCapricorn.MouseHover, PAquarius.MouseHover, PPisces.MouseHover
        Panel1.Cursor = Cursors.Hand
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Second runs from 0 to 59. At 14 seconds the tick shows card(c); at 15 it shows
            ' card(c1).
            tm = DateTime.Now.Second
            If tm Mod 2 = 0 Then
                Call card(c)
                ' Panel2 is made visible in both branches, so it appears whichever value was
                ' shown.
                Panel2.Visible = True
            Else
                Call card(c1)
                Panel2.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Public wrapper that always passes this form to ShowCard.
    ''' </summary>
    Public Sub card(ByVal vlu As Integer)
        ShowCard(Me, vlu)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Forwards the same sender and arguments to CardShuffle's handler, so any behaviour on
        ' click comes from that handler.
        CardShuffle.LinkLabel1_LinkClicked(sender, e)
    End Sub
End Class
