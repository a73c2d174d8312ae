''' <summary>
''' Shows each step window and checks its title, picture and own icon, then resizes it so the
''' picture must stretch with the client area while the label keeps its left edge and bottom
''' distance.
''' </summary>
<Collection("Windows")>
Public Class StepWindowTests

    <Theory>
    <InlineData(GetType(Steps_1_and_2), "Steps 1 & 2")>
    <InlineData(GetType(Step_3), "Step 3")>
    Public Sub WindowShowsItsPictureAndIconAndFollowsResize(formType As Type, title As String)
        Using window As Form = DirectCast(Activator.CreateInstance(formType), Form)
            window.Show()
            ' Pumps messages so layout runs before sizes are read.
            Application.DoEvents()
            Dim picture As PictureBox = DirectCast(window.Controls("PictureBox1"), PictureBox)
            Dim label As Control = window.Controls("Label1")
            Assert.Equal(title, window.Text)
            Assert.NotNull(picture.Image)
            Assert.NotSame(New Form().Icon, window.Icon)

            Dim client As Size = window.ClientSize
            Dim pictureSize As Size = picture.Size
            Dim labelLeft As Integer = label.Left
            Dim labelToBottom As Integer = client.Height - label.Top
            ' Grows by 120x90, then shrinks to 60x50 below the start; a 300x200 picture must
            ' become 420x290, then 240x150.
            For Each change As Size In {New Size(120, 90), New Size(-60, -50)}
                window.ClientSize = client + change
                Application.DoEvents()
                Assert.Equal(pictureSize + change, picture.Size)
                Assert.Equal(labelLeft, label.Left)
                Assert.Equal(labelToBottom, window.ClientSize.Height - label.Top)
            Next
        End Using
    End Sub
End Class
