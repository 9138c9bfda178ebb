' Gives Label2, Label3 and Label4 the same three-state colour feedback through a MouseDown,
' MouseMove and MouseLeave handler each, and shows aboutfrm inside Panel2.
Option Explicit On
Imports System.Drawing.Drawing2D
Imports System.Drawing
Partial Public Class WC2018
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pressing shows black text on AliceBlue, but the next MouseMove repaints only the background,
    ''' so the text stays black until the pointer leaves.
    ''' </summary>
    Private Sub Label3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseDown
        Label3.BackColor = Color.AliceBlue
        Label3.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Restores the resting look of lavender text on a transparent background, undoing both
    ''' MouseDown and MouseMove.
    ''' </summary>
    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.Transparent
        Label3.ForeColor = Color.Lavender
    End Sub

    ''' <summary>
    ''' Fires repeatedly while the pointer moves over the label, so the hover blue overwrites the
    ''' pressed AliceBlue at the first movement.
    ''' </summary>
    Private Sub Label3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
        Label3.BackColor = Color.FromArgb(105, 191, 243)

    End Sub



    ''' <summary>
    ''' Same colour states as Label3.
    ''' </summary>
    Private Sub Label2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseDown
        Label2.BackColor = Color.AliceBlue
        Label2.ForeColor = Color.Black
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Label2.BackColor = Color.Transparent
        Label2.ForeColor = Color.Lavender
    End Sub

    Private Sub Label2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
        Label2.BackColor = Color.FromArgb(105, 191, 243)

    End Sub


    ''' <summary>
    ''' Same colour states as Label3.
    ''' </summary>
    Private Sub label4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseDown
        Label4.BackColor = Color.AliceBlue
        Label4.ForeColor = Color.Black
    End Sub

    Private Sub label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.Transparent
        Label4.ForeColor = Color.Lavender
    End Sub

    Private Sub label4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
        Label4.BackColor = Color.FromArgb(105, 191, 243)

    End Sub
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' MdiParent is assigned first because it makes the form non-top-level, which allows the
        ' following Parent assignment that places it inside Panel2.
        aboutfrm.MdiParent = Me
        aboutfrm.Parent = Panel2
        aboutfrm.Show()


    End Sub
    Private Sub WC2018_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout

    End Sub

End Class
