' A window whose button fills eight labels with sample Math results: square roots, rounding,
' floor, minimum and maximum.
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	Public Shared Sub Main()
	    Application.Run(New Form1)
    End Sub 'Main

    Public Sub New()
        MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()
    End Sub

    Private Sub BtnEvaluate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvaluate.Click
        lbl1.Text = Math.Sqrt(25)
        lbl2.Text = Math.Sqrt(5 + 10 + 10)
        ' Round gives 7 for 7.49 and 8 for 7.51, while Floor below gives 7 for both 7.01 and 7.99.
        lbl3.Text = Math.Round(7.49)
        lbl4.Text = Math.Round(7.51)
        lbl5.Text = Math.Floor(7.01)
        lbl6.Text = Math.Floor(7.99)
        lbl7.Text = Math.Min(1, 2)
        lbl8.Text = Math.Max(1, 2)
    End Sub
End Class
