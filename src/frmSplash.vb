' Shows a splash screen with the application version and a progress bar that Timer1 fills one step
' per tick. When the bar is full, btnChange appears, and clicking it disposes the form. The
' picture boxes forward clicks to the link handlers, which open web pages with Process.Start.
' btnExit ends the whole program.
Imports System.Windows.Forms
Public Class frmSplash
    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        labCopy.Text = "版本：" & Application.ProductVersion
        ' The whole form shows a wait cursor while the bar fills. The pictures and the exit button
        ' are excluded because they remain clickable during that time.
        Me.UseWaitCursor = True
        pbBRIBETO.UseWaitCursor = False
        pbLORRINO.UseWaitCursor = False
        btnExit.UseWaitCursor = False
        btnExit.Focus()
        Timer1.Enabled = True
    End Sub
    Private Sub labBRIBETO_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles labBRIBETO.LinkClicked
        System.Diagnostics.Process.Start("http://www.bribeto.example")
    End Sub
    Private Sub labLORRINO_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles labLORRINO.LinkClicked
        System.Diagnostics.Process.Start("http://www.lorrino.example")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        pbTime.Value += 1
        ' The check uses equality. It works because the bar moves in steps of one from its
        ' starting value, stops the timer at Maximum, and is never pushed past it.
        If pbTime.Value = pbTime.Maximum Then
            Timer1.Enabled = False
            btnChange.Visible = True
            Me.UseWaitCursor = False
        End If
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        Me.Dispose()
    End Sub

    Private Sub pbBRIBETO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbBRIBETO.Click
        ' Nothing is passed for both arguments because the link handler does not read them.
        labBRIBETO_LinkClicked(Nothing, Nothing)
    End Sub

    Private Sub pbLORRINO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLORRINO.Click
        labLORRINO_LinkClicked(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The End statement stops the process at once, so form closing events do not run.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub
End Class
