Public Class FrmX

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Stopping first makes the 1.75-second timer fire once rather than repeat.
        Timer1.Stop()

        ' Hiding, not closing, keeps this form undisposed for reuse.
        Me.Hide()

    End Sub

    Private Sub FrmX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ''''''''''''''''''''''''''''''''''''''''''''
        ' LOAD the FORM   -  - LOAD the FORM         '
        ' LOAD the FORM   -  - LOAD the FORM         '
        ' ''''''''''''''''''''''''''''''''''''''''''''

        Timer1.Enabled = True

    End Sub

End Class
