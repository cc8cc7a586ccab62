' Drives Form1 as a user does. All tests sit in one class, so xunit runs them one at a time.
Public Class Form1Tests
    ''' <summary>
    ''' Fills the three text boxes, selects the radio button named by operasi inside GroupBox1,
    ''' clicks Button1 and reads lblhasil before Using disposes the form.
    ''' </summary>
    Private Shared Function Hitung(bilangan1 As String, bilangan2 As String, pangkat As String, operasi As String) As String
        Using form As New Form1()
            form.Show()
            form.txtangka1.Text = bilangan1
            form.txtangka2.Text = bilangan2
            form.txtpangkat.Text = pangkat
            ' The string indexer finds the control by its Name, so a name not in GroupBox1 gives
            ' Nothing and this line throws.
            CType(form.GroupBox1.Controls(operasi), RadioButton).Checked = True
            form.Button1.PerformClick()
            Return form.lblhasil.Text
        End Using
    End Function

    <Theory>
    <InlineData("radakar", " 4")>
    <InlineData("radpangkat", " 256")>
    <InlineData("radpembagian", " 4")>
    <InlineData("radpenjumlahan", " 20")>
    <InlineData("radpengurangan", " 12")>
    <InlineData("radperkalian", " 64")>
    Public Sub HitungShowsTheChosenOperation(operasi As String, hasil As String)
        ' Expected values carry a leading space; for example, 16 raised to the pangkat 2 gives "
        ' 256".
        Assert.Equal(hasil, Hitung("16", "4", "2", operasi))
    End Sub

    <Fact>
    Public Sub AkarAndPangkatNeedNoBilangan2()
        Assert.Equal(" 4", Hitung("16", "", "", "radakar"))
        ' Empty inputs pass only because these operations ignore them; 2 to the pangkat 10 gives "
        ' 1024".
        Assert.Equal(" 1024", Hitung("2", "", "10", "radpangkat"))
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' There is no Using here because Button2 is expected to dispose the form itself.
        Dim form As New Form1()
        form.Show()
        form.Button2.PerformClick()
        ' Closing a form opened with Show disposes it, so IsDisposed confirms the window closed.
        Assert.True(form.IsDisposed)
    End Sub
End Class
