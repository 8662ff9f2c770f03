Public Class BTD
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MAin.Show()

        '' This Line codes for close a form
        Me.Close()

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Dim cnt As Integer
        Try
            '' Disable list
            listnum.Enabled = False
            list2.Enabled = False
            listmod.Enabled = False


            '' Clear form
            rsl.Clear()
            '' This code clear All List
            listnum.Items.Clear()
            list2.Items.Clear()
            listmod.Items.Clear()

            '' This Code show How many digits are in a number
            Dim posi As Integer
            ' Empty input gives -1, so the loop is skipped and the result is 0.
            posi = num.Text.Length - 1

            '' this Code Use for add all number to list
            Dim digit As Char '' Charecter
            For i As Integer = 0 To posi
                ' Reads digits from right to left so i matches each digit's power; "101" gives 1*1
                ' + 0*2 + 1*4 = 5.
                digit = num.Text(posi - i)
                If digit <> "0" And digit <> "1" Then Throw New FormatException("""" & digit & """ is not a binary digit.")

                listnum.Items.Add(digit)
                listnum.SelectedIndex = listnum.SelectedIndex + 1

                '' Put Power to list
                list2.Items.Add(2 ^ i)
                list2.SelectedIndex = list2.SelectedIndex + 1

                listmod.Items.Add(list2.Text * listnum.Text)
                listmod.SelectedIndex = listmod.SelectedIndex + 1

                '' Convert
                cnt = cnt + listmod.Text

            Next

            rsl.Text = cnt

            '' Enable list
            listnum.Enabled = True
            list2.Enabled = True
            listmod.Enabled = True

        Catch ex As Exception
            ' A character other than 0 or 1, or an Integer overflow in cnt ends up here.
            MsgBox(ex.Message)
            listnum.Enabled = True
            list2.Enabled = True
            listmod.Enabled = True
        End Try
    End Sub

    Private Sub num_TextChanged(sender As Object, e As EventArgs) Handles num.TextChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ab.Show()
    End Sub

    Private Sub BTD_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    Private Sub rsl_TextChanged(sender As Object, e As EventArgs) Handles rsl.TextChanged

    End Sub
End Class
