' Keeps a chained three-row balance: each row subtracts one box from the result above and adds
' another, and every edit to a handled box recomputes all rows top to bottom.
Partial Public Class Form1

    Public Shared Sub Main()
        Application.Run(New Form1())
    End Sub

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

    Private Sub Rows_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox5.TextChanged, TextBox6.TextChanged, TextBox7.TextChanged, TextBox8.TextChanged, TextBox9.TextChanged
        ' Val reads non-numbers as 0 and only accepts a period decimal, hence invariant output;
        ' e.g. 10, 3, 2 gives 9.
        TextBox4.Text = (Val(TextBox1.Text) - Val(TextBox2.Text) + Val(TextBox3.Text)).ToString(CultureInfo.InvariantCulture)
        TextBox7.Text = (Val(TextBox4.Text) - Val(TextBox5.Text) + Val(TextBox6.Text)).ToString(CultureInfo.InvariantCulture)
        TextBox10.Text = (Val(TextBox7.Text) - Val(TextBox8.Text) + Val(TextBox9.Text)).ToString(CultureInfo.InvariantCulture)
    End Sub
End Class
