' Runs with http_proxy pointing at the photo album stand-in (stubs/PhotoAlbum) serving tests/photos.
Public Class Form1Tests
    <Fact>
    Public Sub StartShowsForm1WithTheItemsAndNothingPicked()
        Dim program As New Threading.Thread(
            Sub()
                Try
                    GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
                Catch ex As Exception
                End Try
            End Sub)
        program.Start()
        ' Waits until the program thread has opened a form, or until that thread has ended because
        ' the entry point threw.
        Do While Application.OpenForms.Count = 0 AndAlso program.IsAlive
            Threading.Thread.Sleep(100)
        Loop
        Dim form As Form = Application.OpenForms(0)
        Assert.IsType(Of Form1)(form)
        Dim combo = CType(form.Controls("ComboBox1"), ComboBox)
        Assert.Equal(63, combo.Items.Count)
        Assert.Equal(-1, combo.SelectedIndex)
        ' The form belongs to the program thread, so Close is marshalled there with Invoke, and
        ' Join then waits for that thread to finish.
        form.Invoke(New MethodInvoker(AddressOf form.Close))
        program.Join()
    End Sub

    <Fact>
    Public Sub ResizingKeepsThePicturesMargins()
        Using form As New Form1()
            form.Size = New Size(900, 500)
            ' A 900 by 500 form should leave the picture box 300 narrower and 120 shorter, at 600
            ' by 380.
            Assert.Equal(New Size(600, 380), form.Controls("PictureBox1").Size)
        End Using
    End Sub

    <Fact>
    Public Sub PressingBeforePickingChangesNothing()
        Using form As New Form1()
            form.Show()
            CType(form.Controls("Button1"), Button).PerformClick()
            CType(form.Controls("Button2"), Button).PerformClick()
            ' An empty ImageLocation shows that neither press started loading a photo.
            Assert.True(String.IsNullOrEmpty(CType(form.Controls("PictureBox1"), PictureBox).ImageLocation))
        End Using
    End Sub

    ''' <summary>
    ''' Each button should load a different photo, which the test tells apart by its pixel size.
    ''' </summary>
    <Theory>
    <InlineData("Button1", 40, 30)>
    <InlineData("Button2", 30, 50)>
    Public Sub PressingAButtonShowsThePickedItemsPhoto(button As String, width As Integer, height As Integer)
        Using form As New Form1()
            form.Show()
            Dim picture = CType(form.Controls("PictureBox1"), PictureBox)
            Dim loaded As Boolean = False
            AddHandler picture.LoadCompleted, Sub() loaded = True
            CType(form.Controls("ComboBox1"), ComboBox).SelectedItem = "025_ピカチュウ"
            CType(form.Controls(button), Button).PerformClick()
            Dim deadline As Date = Now.AddSeconds(20)
            ' Pumping messages lets LoadCompleted from the asynchronous load run on this thread,
            ' giving up after 20 seconds.
            Do Until loaded OrElse Now > deadline
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            Loop
            Assert.Equal(New Size(width, height), picture.Image.Size)
        End Using
    End Sub
End Class
