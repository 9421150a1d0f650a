Partial Public Class OzuHyg
    Inherits System.Windows.Forms.Form

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' Blanks ComboBox3 and resets the entry controls in GroupBox1 whenever this selection
        ' changes, so text entered for the earlier choice does not carry over.
        ComboBox3.Text = ""
        For Each Ctrl In Me.GroupBox1.Controls

            If Ctrl.Tag = "Kaime" Then
                Ctrl.Text = ""
            End If
            If Ctrl.Tag = "Kaime2" Then
                Ctrl.Text = ""
            End If
            ' Any control in GroupBox1 that is red goes back to silver, whatever its tag.
            If Ctrl.backColor = Color.Red Then
                Ctrl.backColor = Color.Silver
            End If

        Next
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Same reset as the ComboBox2 handler.
        ComboBox3.Text = ""
        For Each Ctrl In Me.GroupBox1.Controls

            If Ctrl.Tag = "Kaime" Then
                Ctrl.Text = ""
            End If
            If Ctrl.Tag = "Kaime2" Then
                Ctrl.Text = ""
            End If
            If Ctrl.backColor = Color.Red Then
                Ctrl.backColor = Color.Silver
            End If

        Next
    End Sub

    Private Sub DateTimePicker1_CloseUp(sender As Object, e As EventArgs) Handles DateTimePicker1.CloseUp

        Dim stTime As String
        Dim Bangmi As New BangmiClass2
        Dim n As Short
        Dim y As String
        Dim i As Integer

        For Each Ctrl In Me.GroupBox1.Controls

            If Ctrl.Tag = "Kaime" Then
                Ctrl.Text = ""
            End If
            If Ctrl.Tag = "Kaime2" Then
                Ctrl.Text = ""
            End If
            If Ctrl.backColor = Color.Red Then
                Ctrl.backColor = Color.Silver
            End If

        Next
        ' Cleared before reading, so a date with no file leaves ComboBox1 empty.
        ComboBox1.Items.Clear()

        ' The date text is cut to 10 characters and its slashes are removed. The path below splits
        ' the result as four, two and two characters into a folder, a subfolder and a file-name
        ' prefix.
        y = Strings.Left(Trim(DateTimePicker1.Value), 10)
        y = Replace(y, "/", "")

        If System.IO.File.Exists(Drv + "\Vote6\" & Mid(Trim(y), 1, 4) & "\" & Mid(Trim(y), 5, 2) & "\" & Mid(Trim(y), 7, 2) & "Bangmi3.txt") Then

            ' Record count is the file length divided by the fixed record length of BangmiClass2.
            ' For example, a 3000-byte file with 100-byte records gives 30.
            Dim ln As Integer = FileLen(Drv + "\Vote6\" & Mid(Trim(y), 1, 4) & "\" & Mid(Trim(y), 5, 2) & "\" & Mid(Trim(y), 7, 2) & "Bangmi3.txt") / Len(Bangmi)
            n = FreeFile()
            stTime = (Drv + "\Vote6\" & Mid(Trim(y), 1, 4) & "\" & Mid(Trim(y), 5, 2) & "\" & Mid(Trim(y), 7, 2) & "Bangmi3.txt")
            ' Random mode with record length Len(Bangmi) lets FileGet fetch record i directly by
            ' its 1-based number.
            FileOpen(n, stTime, OpenMode.Random, , , Len(Bangmi))
            i = 1
            ' i starts at 1 and the loop exits once i passes ln, so records 1 to ln are each read
            ' once.
            For k As Integer = 0 To ln
                FileGet(n, Bangmi, i)

                ' Only records whose trimmed sRace equals "01R" add their trimmed sBaj to
                ' ComboBox1.
                If Trim(Bangmi.sRace) = "01R" Then
                    ComboBox1.Items.Add(Trim(Bangmi.sBaj))
                End If
                i = i + 1
                If i > ln Then Exit For
            Next
            FileClose(n)

        End If

    End Sub

    Private Sub Label70_TextChanged(sender As Object, e As EventArgs) Handles Label70.TextChanged
        Dim stTime As String
        Dim Bangmi As New BangmiClass2
        Dim n As Short
        Dim y As String
        Dim i As Integer

        ' Loading runs only when Label70's text reads as a number of at least 1. Val gives 0 for
        ' text that does not start with a number.
        If Val(Label70.Text) >= 1 Then

            ' Drv is taken from the first two characters of the startup path before any path is
            ' built from it.
            Drv = Strings.Left(Application.StartupPath, 2)

            y = Strings.Left(Trim(DateTimePicker1.Value), 10)
            y = Replace(y, "/", "")

            If System.IO.File.Exists(Drv + "\Vote6\" & Mid(Trim(y), 1, 4) & "\" & Mid(Trim(y), 5, 2) & "\" & Mid(Trim(y), 7, 2) & "Bangmi3.txt") Then
                Dim ln As Integer = FileLen(Drv + "\Vote6\" & Mid(Trim(y), 1, 4) & "\" & Mid(Trim(y), 5, 2) & "\" & Mid(Trim(y), 7, 2) & "Bangmi3.txt") / Len(Bangmi)
                n = FreeFile()
                stTime = (Drv + "\Vote6\" & Mid(Trim(y), 1, 4) & "\" & Mid(Trim(y), 5, 2) & "\" & Mid(Trim(y), 7, 2) & "Bangmi3.txt")
                FileOpen(n, stTime, OpenMode.Random, , , Len(Bangmi))
                i = 1
                For k As Integer = 0 To ln
                    FileGet(n, Bangmi, i)

                    If Trim(Bangmi.sRace) = "01R" Then
                        ComboBox1.Items.Add(Trim(Bangmi.sBaj))
                    End If
                    i = i + 1
                    If i > ln Then Exit For
                Next
                FileClose(n)

            End If

        End If
    End Sub
End Class
