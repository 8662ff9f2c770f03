''' <summary>
''' Shows the repeated halving of a number as three side-by-side lists (value, half with the
''' fraction dropped, remainder mod 2), then writes its binary digits to rsl. Button1 seeds the
''' first row and starts Timercv, and each tick adds one row until the half column reaches 0. On the
''' last tick the binary string is built separately from num.Text. The shared check field keeps the
''' three selection handlers idle until the rows are complete, and then lets them keep the same row
''' selected in every list.
''' </summary>
Public Class MAin

    ''' <summary>
    ''' Holds "true" only after a run has finished; Button1 sets it back to "false".
    ''' </summary>
    Dim check As String

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            listnum.Enabled = False
            list2.Enabled = False
            listmod.Enabled = False

            check = "false"
            rsl.Clear()
            listnum.Items.Clear()
            list2.Items.Clear()
            listmod.Items.Clear()
            ' Non-numeric text gives Val 0, so the first tick stops at once and rsl shows 0.
            listnum.Items.Add(Val(num.Text))
            listnum.SelectedIndex = 0
            Dim half As String = listnum.SelectedItem / 2
            ' Val stops reading at the comma, so the fraction is dropped. For example, 5 gives
            ' 2.5, then "2,5", then 2.
            Dim halfWithComma As String = Replace(half, ".", ",")
            list2.Items.Add(Val(halfWithComma))
            list2.SelectedIndex = 0
            listmod.Items.Add(listnum.SelectedItem Mod 2)
            listmod.SelectedIndex = 0
            Timercv.Start()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timercv_Tick(sender As System.Object, e As System.EventArgs) Handles Timercv.Tick
        ' Input 5 produces the rows 5/2/1, 2/1/0 and 1/0/1, and the next tick stops.
        If list2.SelectedItem = "0" Then
            Try
                Timercv.Stop()
                MsgBox("Done")
                check = "true"
                listnum.Enabled = True
                list2.Enabled = True
                listmod.Enabled = True
                Dim number As Long = Math.Abs(Val(num.Text))
                Dim quotient As Long
                If number = 1 Or number = 0 Then
                    rsl.Text = number
                Else
                    ' Digits are prepended from the lowest bit. For 6 the loop gives "0", then
                    ' "10", and stops when the quotient is 1.
                    Do Until quotient = 1
                        Dim bit As Long = number Mod 2
                        quotient = (number - bit) / 2
                        number = quotient
                        If bit = 1 Then
                            rsl.Text = "1" & rsl.Text
                        ElseIf bit = 0 Then
                            rsl.Text = "0" & rsl.Text
                        End If
                    Loop
                    ' The loop exits before writing the final quotient of 1, so that leading 1 is
                    ' added here.
                    rsl.Text = "1" & rsl.Text
                End If
                ' A negative number is converted by its magnitude and gets its sign back here.
                If Val(num.Text) < 0 Then rsl.Text = "-" & rsl.Text
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Try
                ' Each new row starts from the previous row's half. listnum briefly has one more
                ' item than list2, which is why syncing stays off during the run.
                listnum.Items.Add(list2.SelectedItem)
                listnum.SelectedIndex = listnum.SelectedIndex + 1
                Dim half As String = listnum.SelectedItem / 2
                Dim halfWithComma As String = Replace(half, ".", ",")
                list2.Items.Add(Val(halfWithComma))
                list2.SelectedIndex = list2.SelectedIndex + 1
                listmod.Items.Add(listnum.SelectedItem Mod 2)
                listmod.SelectedIndex = listmod.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ab.Show()
    End Sub

    Private Sub listnum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listnum.SelectedIndexChanged
        If check = "true" Then
            ' Without the check guard, this would set list2 past its last item while rows are
            ' still being added.
            list2.SelectedIndex = listnum.SelectedIndex
            listmod.SelectedIndex = listnum.SelectedIndex
        End If
    End Sub

    Private Sub list2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list2.SelectedIndexChanged
        If check = "true" Then
            listnum.SelectedIndex = list2.SelectedIndex
            listmod.SelectedIndex = list2.SelectedIndex
        End If
    End Sub

    Private Sub listmod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listmod.SelectedIndexChanged
        If check = "true" Then
            list2.SelectedIndex = listmod.SelectedIndex
            listnum.SelectedIndex = listmod.SelectedIndex
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        BTD.Show()
        Me.Close()
    End Sub

    Private Sub MAin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
