Imports Xunit

Public Class GreetTests
	<Fact()> Public Sub GreetShowsTheNameInTheLabelAndTheBox()
		Using form As New frmStringTextIn()
			' Shown first because PerformClick raises Click only when the button is visible and
			' enabled.
			form.Show()
			form.txtNameIn.Text = "Ada"
			form.Command1.PerformClick()
			' Typing "Ada" should give "Hi Ada!" in both the label and the text box.
			Assert.Equal("Hi Ada!", form.lblGreeting.Text)
			Assert.Equal("Hi Ada!", form.txtGreeting.Text)
		End Using
	End Sub
End Class
