Public Class Form2

    Private Sub btn_load_Click(sender As Object, e As EventArgs) Handles btn_load.Click

        ' Exact text match, so only the order that Form1 saved loads.
        If txt_number.Text = Form1.txt_ordernumber.Text Then
            txt_order.Text = Form1.val_ORDER
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        txt_available.Text = Form1.txt_ordernumber.Text
    End Sub
End Class
