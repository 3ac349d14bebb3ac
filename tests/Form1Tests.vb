''' <summary>
''' Clicks the evaluate button on a shown Form1 and checks the text of the eight labels it fills.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub EvaluateFillsInTheEightValues()
        Using form As New Form1
            ' PerformClick acts only on a shown form.
            form.Show()
            CType(form.Controls("btnEvaluate"), Button).PerformClick()
            ' Labels lbl1 to lbl8 are read in order, so each expected array position matches its
            ' label number.
            Dim values = Enumerable.Range(1, 8).Select(Function(i) form.Controls("lbl" & i).Text)
            Assert.Equal({"5", "5", "7", "8", "7", "7", "1", "2"}, values)
        End Using
    End Sub

End Class
