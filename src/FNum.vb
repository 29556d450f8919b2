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

    Private Sub CardShuffle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Mdi.Label9.Text = "0" Then
                Label5.Visible = True
                Label4.Visible = True
            Else
                Label5.Text = "Please Wait..."
                Label4.Visible = False
            End If

            ' Fits the form inside the Mdi window with 80 pixels of height and 40 of width to
            ' spare.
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

            ' Month and Day are Integers, so the string on the right is converted and compared as
            ' a number: day 3 is not greater than "19".
            If Mdi.txtd.Value.Month = "1" Then
                ' Each month splits at one cutoff, and a day above it belongs to the next sign.
                ' Example: January 20 gives Aquarius, January 19 Capricorn.
                If Mdi.txtd.Value.Day > "19" Then
                    Sign.Text = "Aquarius"
                    ' The sign picture brought to front is also the deck the user clicks to
                    ' shuffle.
                    PAquarius.BringToFront()
                Else
                    Sign.Text = "Capricorn"
                    PCapricorn.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "2" Then
                If Mdi.txtd.Value.Day > "18" Then
                    Sign.Text = "pisces"
                    PPisces.BringToFront()
                Else
                    PAquarius.BringToFront()
                    Sign.Text = "Aquarius"
                End If
            ElseIf Mdi.txtd.Value.Month = "3" Then
                If Mdi.txtd.Value.Day > "20" Then
                    PAries.BringToFront()

                    Sign.Text = "Aries"
                Else
                    PPisces.BringToFront()
                    Sign.Text = "pisces"
                End If
            ElseIf Mdi.txtd.Value.Month = "4" Then
                If Mdi.txtd.Value.Day > "20" Then
                    PTaurus.BringToFront()
                    Sign.Text = "Taurus"
                Else
                    PAries.BringToFront()

                    Sign.Text = "Aries"
                End If
            ElseIf Mdi.txtd.Value.Month = "5" Then
                If Mdi.txtd.Value.Day > "20" Then
                    PGemini.BringToFront()

                    Sign.Text = "Gemini"
                Else
                    PTaurus.BringToFront()
                    Sign.Text = "Taurus"
                End If
            ElseIf Mdi.txtd.Value.Month = "6" Then
                If Mdi.txtd.Value.Day > "20" Then
                    Sign.Text = "Cancer"
                    PCancer.BringToFront()
                Else
                    Sign.Text = "Gemini"
                    PGemini.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "7" Then
                If Mdi.txtd.Value.Day > "20" Then
                    Sign.Text = "Leo"
                    PLeo.BringToFront()
                Else
                    Sign.Text = "Cancer"
                    PCancer.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "8" Then
                If Mdi.txtd.Value.Day > "21" Then
                    Sign.Text = "Virgo"
                    PVirgo.BringToFront()
                Else
                    Sign.Text = "Leo"
                    PLeo.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "9" Then
                If Mdi.txtd.Value.Day > "22" Then
                    Sign.Text = "Libra"
                    PLibra.BringToFront()
                Else
                    Sign.Text = "Virgo"
                    PVirgo.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "10" Then
                If Mdi.txtd.Value.Day > "22" Then
                    Sign.Text = "Scorpio"
                    PScorpio.BringToFront()
                Else
                    Sign.Text = "Libra"
                    PLibra.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "11" Then
                If Mdi.txtd.Value.Day > "22" Then
                    Sign.Text = "Sagittarius"
                    PSagittarius.BringToFront()
                Else
                    Sign.Text = "Scorpio"
                    PScorpio.BringToFront()
                End If
            ElseIf Mdi.txtd.Value.Month = "12" Then
                If Mdi.txtd.Value.Day > "20" Then
                    Sign.Text = "Capricorn"
                    PCapricorn.BringToFront()
                Else
                    Sign.Text = "Sagittarius"
                    PSagittarius.BringToFront()
                End If
            End If

            Label4.Text = "Click On The Deck To Shuffle"
            ' Re-enables the deck, which Button1_Click disables after an answer.
            Panel1.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PPisces_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAries.MouseHover, PTaurus.MouseHover, PGemini.MouseHover, PCancer.MouseHover, PLeo.MouseHover, PVirgo.MouseHover, PLibra.MouseHover, PScorpio.MouseHover, PSagittarius.MouseHover, PCapricorn.MouseHover, PAquarius.MouseHover, PPisces.MouseHover
        Panel1.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Shows card c on even seconds of the clock and c1 on odd ones, so the picture flips about
    ''' once a second whatever the tick interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            tm = CInt((DateTime.Now.Second.ToString))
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

    ''' <summary>
    ''' Brings picture box Pn to front for card number n; numbers outside 1 to 52 change nothing.
    ''' The image each box holds is set in the designer.
    ''' </summary>
    Public Sub card(ByVal vlu As Integer)
        Try
            If vlu = 1 Then
                P1.BringToFront()
            ElseIf vlu = 2 Then
                P2.BringToFront()
            ElseIf vlu = 3 Then
                P3.BringToFront()
            ElseIf vlu = 4 Then
                P4.BringToFront()
            ElseIf vlu = 5 Then
                P5.BringToFront()
            ElseIf vlu = 6 Then
                P6.BringToFront()
            ElseIf vlu = 7 Then
                P7.BringToFront()
            ElseIf vlu = 8 Then
                P8.BringToFront()
            ElseIf vlu = 9 Then
                P9.BringToFront()
            ElseIf vlu = 10 Then
                P10.BringToFront()
            ElseIf vlu = 11 Then
                P11.BringToFront()
            ElseIf vlu = 12 Then
                P12.BringToFront()
            ElseIf vlu = 13 Then
                P13.BringToFront()
            ElseIf vlu = 14 Then
                P14.BringToFront()
            ElseIf vlu = 15 Then
                P15.BringToFront()
            ElseIf vlu = 16 Then
                P16.BringToFront()
            ElseIf vlu = 17 Then
                P17.BringToFront()
            ElseIf vlu = 18 Then
                P18.BringToFront()
            ElseIf vlu = 19 Then
                P19.BringToFront()
            ElseIf vlu = 20 Then
                P20.BringToFront()
            ElseIf vlu = 21 Then
                P21.BringToFront()
            ElseIf vlu = 22 Then
                P22.BringToFront()
            ElseIf vlu = 23 Then
                P23.BringToFront()
            ElseIf vlu = 24 Then
                P24.BringToFront()
            ElseIf vlu = 25 Then
                P25.BringToFront()
            ElseIf vlu = 26 Then
                P26.BringToFront()
            ElseIf vlu = 27 Then
                P27.BringToFront()
            ElseIf vlu = 28 Then
                P28.BringToFront()
            ElseIf vlu = 29 Then
                P29.BringToFront()
            ElseIf vlu = 30 Then
                P30.BringToFront()
            ElseIf vlu = 31 Then
                P31.BringToFront()
            ElseIf vlu = 32 Then
                P32.BringToFront()
            ElseIf vlu = 33 Then
                P33.BringToFront()
            ElseIf vlu = 34 Then
                P34.BringToFront()
            ElseIf vlu = 35 Then
                P35.BringToFront()
            ElseIf vlu = 36 Then
                P36.BringToFront()
            ElseIf vlu = 37 Then
                P37.BringToFront()
            ElseIf vlu = 38 Then
                P38.BringToFront()
            ElseIf vlu = 39 Then
                P39.BringToFront()
            ElseIf vlu = 40 Then
                P40.BringToFront()
            ElseIf vlu = 41 Then
                P41.BringToFront()
            ElseIf vlu = 42 Then
                P42.BringToFront()
            ElseIf vlu = 43 Then
                P43.BringToFront()
            ElseIf vlu = 44 Then
                P44.BringToFront()
            ElseIf vlu = 45 Then
                P45.BringToFront()
            ElseIf vlu = 46 Then
                P46.BringToFront()
            ElseIf vlu = 47 Then
                P47.BringToFront()
            ElseIf vlu = 48 Then
                P48.BringToFront()
            ElseIf vlu = 49 Then
                P49.BringToFront()
            ElseIf vlu = 50 Then
                P50.BringToFront()
            ElseIf vlu = 51 Then
                P51.BringToFront()
            ElseIf vlu = 52 Then
                P52.BringToFront()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Reuses the CardShuffle handler so both screens leave the same way.
        CardShuffle.LinkLabel1_LinkClicked(sender, e)
    End Sub
End Class
