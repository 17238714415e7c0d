' Runs a small quiz viewer in which Combo1 holds six quiz titles, and each list index i is paired
' with a question label, Label(2i+2), and an answer label, Label(2i+3). Picking an entry shows
' only its question. Clicking Command1 then shows only the matching answer. Both handlers read
' Combo1.SelectedIndex, so the order of the titles added in Form10_Load decides which label pair
' each title opens.
Option Strict Off
Option Explicit On
Friend Class Form10
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' All question labels sit at the same location, so every other one must be hidden or their
	''' texts overlap. Any answer still showing belongs to the quiz chosen before, so all answer
	''' labels are hidden first. Any other index, such as -1, changes no question label.
	''' </summary>
	Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
		
		Label3.Visible = False
		Label5.Visible = False
		Label7.Visible = False
		Label9.Visible = False
		Label11.Visible = False
		Label13.Visible = False
		' Each index maps to the label numbered 2*index+2; for example, index 2 shows Label6 and
		' index 5 shows Label12.
		If Combo1.SelectedIndex = 0 Then
			Label2.Visible = True
			Label4.Visible = False
			Label6.Visible = False
			Label8.Visible = False
			Label10.Visible = False
			Label12.Visible = False
		ElseIf Combo1.SelectedIndex = 1 Then 
			Label2.Visible = False
			Label4.Visible = True
			Label6.Visible = False
			Label8.Visible = False
			Label10.Visible = False
			Label12.Visible = False
		ElseIf Combo1.SelectedIndex = 2 Then 
			Label6.Visible = True
			Label4.Visible = False
			Label2.Visible = False
			Label8.Visible = False
			Label10.Visible = False
			Label12.Visible = False
		ElseIf Combo1.SelectedIndex = 3 Then 
			Label8.Visible = True
			Label2.Visible = False
			Label4.Visible = False
			Label6.Visible = False
			Label10.Visible = False
			Label12.Visible = False
		ElseIf Combo1.SelectedIndex = 4 Then 
			Label2.Visible = False
			Label4.Visible = False
			Label6.Visible = False
			Label8.Visible = False
			Label10.Visible = True
			Label12.Visible = False
		ElseIf Combo1.SelectedIndex = 5 Then 
			Label2.Visible = False
			Label4.Visible = False
			Label6.Visible = False
			Label8.Visible = False
			Label10.Visible = False
			Label12.Visible = True
		End If
	End Sub


    ''' <summary>
    ''' Reveals the answer for the current quiz by making answer label Label(2*index+3) the only one
    ''' visible. With no selection, SelectedIndex is -1, no branch matches and every label keeps its
    ''' state. Because of the earlier selection, the question for the same index is already showing.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        ' Worked example: with SelectedIndex 3, Label9 (2*3+3) is shown and the other five answer
        ' labels are hidden.
        If Combo1.SelectedIndex = 0 Then
            Label3.Visible = True
            Label5.Visible = False
            Label7.Visible = False
            Label9.Visible = False
            Label11.Visible = False
            Label13.Visible = False
        ElseIf Combo1.SelectedIndex = 1 Then
            Label3.Visible = False
            Label5.Visible = True
            Label7.Visible = False
            Label9.Visible = False
            Label11.Visible = False
            Label13.Visible = False
        ElseIf Combo1.SelectedIndex = 2 Then
            Label3.Visible = False
            Label5.Visible = False
            Label7.Visible = True
            Label9.Visible = False
            Label11.Visible = False
            Label13.Visible = False
        ElseIf Combo1.SelectedIndex = 3 Then
            Label3.Visible = False
            Label5.Visible = False
            Label7.Visible = False
            Label9.Visible = True
            Label11.Visible = False
            Label13.Visible = False
        ElseIf Combo1.SelectedIndex = 4 Then
            Label3.Visible = False
            Label5.Visible = False
            Label7.Visible = False
            Label9.Visible = False
            Label11.Visible = True
            Label13.Visible = False
        ElseIf Combo1.SelectedIndex = 5 Then
            Label13.Visible = True
            Label3.Visible = False
            Label5.Visible = False
            Label7.Visible = False
            Label9.Visible = False
            Label11.Visible = False
        End If
    End Sub

	Private Sub Form10_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Each title's position must match its label pair: the first title added is index 0, which
		' opens Label2 and Label3. Adding items does not select one, so no question is visible
		' until the user picks an entry.
		Combo1.Items.Add("愛情心理測驗 - 你和心上人緣分有多高")
		Combo1.Items.Add("愛情心理測驗-測你會吸引到條件比你好還是差的對象")
		Combo1.Items.Add("愛情心理測驗 - 你幸福感來源")
		Combo1.Items.Add("性格心理測驗 - 占有慾望多高呢?")
		Combo1.Items.Add("性格心理測驗 - 男女測吃醋指數")
		Combo1.Items.Add("性格心理測驗 -你哪方面的真面目令人跌破眼鏡？")
		
	End Sub
End Class
