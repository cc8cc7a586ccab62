''' <summary>
''' Calculator form that parses the first box, and the second box only for the four two-operand
''' operations. It applies whichever operation radio button is checked, writes the result to
''' lblhasil, and Button2 closes the form.
''' </summary>
Friend Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim angka1, angka2, hasil As Double
        angka1 = Double.Parse(txtangka1.Text)
        ' Parsing txtangka2 only for the two-operand operations lets square root and power run
        ' with the second box empty; otherwise angka2 stays 0.
        If radpembagian.Checked Or radpenjumlahan.Checked Or radpengurangan.Checked Or radperkalian.Checked Then angka2 = Double.Parse(txtangka2.Text)
        ' Shown as 0 if no operation is picked.
        hasil = 0

        ' The checks run in order, so the first checked option wins.
        If radakar.Checked Then
            hasil = Math.Sqrt(angka1)
        ElseIf radpangkat.Checked Then
            ' Integer.Parse throws on blank or fractional text such as "2.5".
            Dim pangkat As Integer = Integer.Parse(txtpangkat.Text)
            hasil = Math.Pow(angka1, pangkat)
        ElseIf radpembagian.Checked Then
            ' Dividing by zero gives Infinity or NaN, not an exception.
            hasil = angka1 / angka2
        ElseIf radpenjumlahan.Checked Then
            hasil = angka1 + angka2
        ElseIf radpengurangan.Checked Then
            hasil = angka1 - angka2
        ElseIf radperkalian.Checked Then
            hasil = angka1 * angka2
        End If

        ' For example, 7 and 2 with division shows " 3.5".
        lblhasil.Text = " " & hasil.ToString
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
