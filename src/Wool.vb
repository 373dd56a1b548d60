''' <summary>
''' Clickable wool item whose kind comes from vCnd, which must be set before Load. "Weak" gives gray
''' wool with vType 1, "Normal" gives white wool with vType 2, and any other value leaves vType 0. A
''' click adds one to the matching GW or WW counter, then disposes the item.
''' </summary>
Public Class Wool
    Friend vCnd As String
    Friend vType As Integer
    Private Sub Wool_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If vCnd = "Weak" Then
            PictureBox1.Image = My.Resources.Resources.GrayWool
            vType = 1
        ElseIf vCnd = "Normal" Then
            PictureBox1.Image = My.Resources.Resources.WhiteWool
            vType = 2
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If vType = 1 Then
            For Each b As Control In Me.ParentForm.Controls
                If b.Name = "GW" Then
                    With b
                        ' Text is a string, so + converts it to a number: "3" becomes "4", while
                        ' non-numeric text throws.
                        .Text = .Text + 1
                    End With
                End If
            Next
        ElseIf vType = 2 Then
            For Each b As Control In Me.ParentForm.Controls
                If b.Name = "WW" Then
                    With b
                        .Text = .Text + 1
                    End With
                End If
            Next
        End If
        ' Disposing removes the item, so each wool is counted at most once, and a vType 0 item
        ' just vanishes.
        Me.Dispose()
    End Sub
End Class
