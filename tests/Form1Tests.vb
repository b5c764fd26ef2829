''' <summary>
''' Each test builds a poll form with Vote, clicks buttons by control name through Press and
''' compares the output box text. Vote shows the form before selecting, so Load has already filled
''' the list, and Press reads txtOut right after each click.
''' </summary>
Public Class Form1Tests

	Private Const NoVotes As String = "Dolly Parton:  0" & vbCrLf & "Elvis Presley:  0" & vbCrLf & "Joan Baez:  0" & vbCrLf & "John Lennon:  0" & vbCrLf

	' Opens Form1 as the program does, so its Load fills the names, then votes for each index in turn.
	Private Function Vote(ParamArray indexes() As Integer) As Form
		Dim form As New singerPoll.Form1()
		form.Show()
		Dim list As ListBox = form.Controls("lbxSingers")
		For Each index As Integer In indexes
			' An index of -1 clears the selection, so the following click votes with nothing
			' selected.
			list.SelectedIndex = index
			Press(form, "btnVote")
		Next
		Return form
	End Function

	Private Function Press(form As Form, button As String) As String
		CType(form.Controls(button), Button).PerformClick()
		Return form.Controls("txtOut").Text
	End Function

	<Fact>
	Public Sub DisplayShowsEverySingerInListOrder()
		Assert.Equal(NoVotes, Press(Vote(), "btnDisplay"))
	End Sub

	<Fact>
	Public Sub VoteCountsOneForTheSelectedSingerAndNoneWithoutSelection()
		' Indexes 2, 2, 1 give Joan Baez 2 votes and Elvis Presley 1.
		Assert.Equal("Dolly Parton:  0" & vbCrLf & "Elvis Presley:  1" & vbCrLf & "Joan Baez:  2" & vbCrLf & "John Lennon:  0" & vbCrLf,
			Press(Vote(2, 2, 1), "btnDisplay"))
		Assert.Equal(NoVotes, Press(Vote(-1), "btnDisplay"))
	End Sub

	<Fact>
	Public Sub ClearEmptiesTheOutputAndZeroesEveryTotal()
		Dim form As Form = Vote(0, 3)
		Press(form, "btnDisplay")
		' Displaying after Clear checks that the votes from Vote(0, 3) were zeroed.
		Assert.Equal("", Press(form, "btnClear"))
		Assert.Equal(NoVotes, Press(form, "btnDisplay"))
	End Sub

End Class
