''' <summary>
''' On close, the form hides itself and shows the index form; a button adds four named points to
''' each of two series.
''' </summary>
Public Class Form_Chart01

    Private Sub FormChart01_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub FormChart01_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling keeps this instance alive so it can be shown again.
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Each click appends the same points again.
        Chart1.Series("AGE").Points.AddXY("Mark", 33)
        Chart1.Series("Marks").Points.AddXY("Mark", 90)


        Chart1.Series("AGE").Points.AddXY("John", 50)
        Chart1.Series("Marks").Points.AddXY("John", 70)


        Chart1.Series("AGE").Points.AddXY("Juky", 20)
        Chart1.Series("Marks").Points.AddXY("Juky", 40)


        Chart1.Series("AGE").Points.AddXY("Paul", 40)
        Chart1.Series("Marks").Points.AddXY("Paul", 65)
    End Sub
End Class
