''' <summary>
''' Acts as the main menu: each of five buttons shows another form and hides this one, and loading
''' the form calls InitVoce.
''' </summary>
Public Class frmMenu

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' mcm
        frmmcm.Show()
        ' Hiding rather than closing keeps this default instance alive, so a child form can call
        ' frmMenu.Show to return here.
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' MCD
        frmMCD.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '' NUMERI PRIMI
        frmPrimi.Show()
        Me.Hide()
    End Sub

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitVoce()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        '' EQUIVALENZE
        frmEquivalenze.Show()
        Me.Hide()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frmCalcolatrice.Show()
        Me.Hide()
    End Sub
End Class
