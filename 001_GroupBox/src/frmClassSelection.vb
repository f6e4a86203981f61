''' <summary>
''' Reads a semester, a day pattern and any set of courses from radio buttons and check boxes, and
''' shows them in two labels when Select is clicked. Three form-level fields hold the choices
''' between clicks. Clear resets the controls and labels, and Exit asks for confirmation first.
''' </summary>
Public Class frmClassSelection
    ''' <summary>
    ''' If no radio button in a group is checked, as after Clear, the value from the previous click
    ''' stays and is shown again.
    ''' </summary>
    Private ChosenSemester As String
    Private ChosenDays As String
    Private ChosenCourses As String

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click

        If RadioButtonFall.Checked = True Then
            ChosenSemester = RadioButtonFall.Text
        ElseIf RadioButtonSpring.Checked = True Then
            ChosenSemester = RadioButtonSpring.Text
        End If

        If RadioButtonMWF.Checked = True Then
            ChosenDays = RadioButtonMWF.Text
        ElseIf RadioButtonTTU.Checked = True Then
            ChosenDays = RadioButtonTTU.Text
        End If

        ' This reset keeps courses from piling up over repeated clicks.
        ChosenCourses = ""
        ' Courses are added in this fixed order, each followed by a space, so checking the first
        ' and third boxes gives those two captions with a trailing space.
        If CheckBoxVB.Checked = True Then
            ChosenCourses &= CheckBoxVB.Text
            ChosenCourses &= " "
        End If

        If CheckBoxws.Checked = True Then
            ChosenCourses &= CheckBoxws.Text
            ChosenCourses &= " "
        End If

        If CheckBoxAplus.Checked = True Then
            ChosenCourses &= CheckBoxAplus.Text
            ChosenCourses &= " "
        End If

        If CheckBoxNetworkPlus.Checked = True Then
            ChosenCourses &= CheckBoxNetworkPlus.Text
            ChosenCourses &= " "
        End If

        If CheckBoxSecurityPlus.Checked = True Then
            ChosenCourses &= CheckBoxSecurityPlus.Text
            ChosenCourses &= " "
        End If

        lblMessage.Text = "You have chosen the:   " & ChosenSemester & vbNewLine & "You have chosen the:   " & ChosenDays
        LblClassMessage.Text = "Your Couses are :  " & vbNewLine & ChosenCourses

    End Sub


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Only a Yes answer ends the application.
        If MessageBox.Show("Do you want to exit?", "My Application", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            System.Windows.Forms.Application.Exit()
        End If
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        CheckBoxVB.Checked = False
        CheckBoxAplus.Checked = False
        CheckBoxNetworkPlus.Checked = False
        CheckBoxSecurityPlus.Checked = False
        CheckBoxws.Checked = False
        ' The three fields are not reset here.
        RadioButtonFall.Checked = False
        RadioButtonSpring.Checked = False
        RadioButtonMWF.Checked = False
        RadioButtonTTU.Checked = False
        LblClassMessage.Text = ""
        lblMessage.Text = ""
    End Sub

End Class
