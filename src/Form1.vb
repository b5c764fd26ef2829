''' <summary>
''' Tallies votes for four singers in two parallel arrays that share indices 0 to 3. Loading fills
''' in the names, voting adds one to the count at the list's selected index, display prints each
''' name with its count, and clearing sets every count back to zero.
''' </summary>
Public Class Form1

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

	Private Sub btnVote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVote.Click
		Dim singerIndex As Integer
		singerIndex = lbxSingers.SelectedIndex
		' SelectedIndex is -1 when nothing is selected, so no vote is counted.
		If singerIndex >= 0 Then
			votes(singerIndex) += 1
		End If
	End Sub

	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		singers(0) = "Dolly Parton"
		singers(1) = "Elvis Presley"
		singers(2) = "Joan Baez"
		singers(3) = "John Lennon"
	End Sub

	''' <summary>
	''' An upper bound of 3 gives four elements, indices 0 through 3, matching the loop bounds
	''' below.
	''' </summary>
	Private votes(3) As Integer
	Private singers(3) As String

	Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
		Dim index As Integer

		For index = 0 To 3
			votes(index) = 0
		Next index
		txtOut.Clear()
	End Sub

	Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
		Dim index As Integer

		txtOut.Clear()
		For index = 0 To 3
			txtOut.AppendText(singers(index) & ":  " & votes(index) & vbCrLf)
		Next index
	End Sub

End Class
