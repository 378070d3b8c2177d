''' <summary>
''' Divides the Long box by the Vel box for the Std and MM pairs when BtnCalcular is clicked, and
''' shows each quotient in TRS1 or TRS2.
''' </summary>
Public Class Form1

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BtnCalcular_Click(sender As Object, e As EventArgs) Handles BtnCalcular.Click

        Try
            ' Text in either box of a pair is enough to enter here; if the other box is empty,
            ' CSng throws and the catch skips any pair not yet computed.
            If StdVel.Text <> Nothing Or StdLong.Text <> Nothing Then
                TRS1.Text = CSng(StdLong.Text) / CSng(StdVel.Text)
            End If

            If MMVel.Text <> Nothing Or MMLong.Text <> Nothing Then
                TRS2.Text = CSng(MMLong.Text) / CSng(MMVel.Text)
            End If

        Catch ex As InvalidCastException
            MsgBox("Faltan datos", MsgBoxStyle.Exclamation, "EasyTRSv1.1")

        End Try
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub StdLong_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StdLong.KeyPress, StdVel.KeyPress, MMVel.KeyPress, MMLong.KeyPress
        ' Typing a period in any of the four inputs puts a comma in its place, the decimal
        ' separator CSng expects under comma-using cultures.
        If e.KeyChar = "." Then
            e.KeyChar = ","
        End If
    End Sub
End Class
