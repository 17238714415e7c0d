''' <summary>
''' Drives a shown Form10 through its combo box and button and checks which question and answer
''' labels are visible. The label arrays share one index with Combo1, so quiz n maps to question
''' label n and answer label n, and VisibleIndexes turns each array into the visible indexes that
''' assertions compare.
''' </summary>
Public Class Form10Tests
	''' <summary>
	''' Show is needed because on a hidden form every control's Visible reads False, which would
	''' make every visibility check meaningless.
	''' </summary>
	Private Shared Function Shown() As Form10
		Dim form As New Form10()
		form.Show()
		Return form
	End Function

	Private Shared Function Questions(ByVal form As Form10) As Label()
		Return {form.Label2, form.Label4, form.Label6, form.Label8, form.Label10, form.Label12}
	End Function

	Private Shared Function Answers(ByVal form As Form10) As Label()
		Return {form.Label3, form.Label5, form.Label7, form.Label9, form.Label11, form.Label13}
	End Function

	Private Shared Function VisibleIndexes(ByVal labels As Label()) As Integer()
		Return Enumerable.Range(0, labels.Length).Where(Function(i) labels(i).Visible).ToArray()
	End Function

	<Fact>
	Public Sub StartShowsTitleListAndButtonButNoQuizYet()
		Using form = Shown()
			Assert.True(form.Label1.Visible)
			Assert.Equal("心理測驗", form.Label1.Text)
			Assert.Equal(6, form.Combo1.Items.Count)
			Assert.Equal("愛情心理測驗 - 你和心上人緣分有多高", form.Combo1.Items(0))
			Assert.Equal("性格心理測驗 -你哪方面的真面目令人跌破眼鏡？", form.Combo1.Items(5))
			Assert.Equal(-1, form.Combo1.SelectedIndex)
			Assert.True(form.Command1.Visible)
			Assert.Empty(VisibleIndexes(Questions(form)))
			Assert.Empty(VisibleIndexes(Answers(form)))
		End Using
	End Sub

	<Fact>
	Public Sub ChoosingAQuizShowsOnlyItsQuestionAndHidesAnyAnswer()
		Using form = Shown()
			For n = 0 To 5
				For i = 0 To 5
					' Starts from the opposite of the expected state, so passing proves the
					' selection hid every answer and showed only question n.
					Questions(form)(i).Visible = i <> n
					Answers(form)(i).Visible = True
				Next
				form.Combo1.SelectedIndex = n
				Assert.Equal({n}, VisibleIndexes(Questions(form)))
				Assert.Empty(VisibleIndexes(Answers(form)))
			Next
		End Using
	End Sub

	<Fact>
	Public Sub AnswerShowsOnlyTheChosenQuizsAnswer()
		Using form = Shown()
			For n = 0 To 5
				For i = 0 To 5
					' Only answer n starts hidden, so passing proves the click revealed it and hid
					' the rest.
					Answers(form)(i).Visible = i <> n
				Next
				form.Combo1.SelectedIndex = n
				form.Command1.PerformClick()
				Assert.Equal({n}, VisibleIndexes(Answers(form)))
				Assert.Equal({n}, VisibleIndexes(Questions(form)))
			Next
		End Using
	End Sub

	<Fact>
	Public Sub AnswerBeforeAnyChoiceChangesNothing()
		Using form = Shown()
			form.Command1.PerformClick()
			Assert.Empty(VisibleIndexes(Answers(form)))
			Assert.Empty(VisibleIndexes(Questions(form)))
		End Using
	End Sub
End Class
