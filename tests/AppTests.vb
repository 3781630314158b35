''' <summary>
''' Checks that the picture resources load and that the main form shows one named list item per
''' picture, each with a matching image.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub EveryPictureOfMyResourcesLoads()
        Dim resources = GetType(Form1).Assembly.GetType("My.Resources.Resources")
        ' Resource accessors are non-public shared properties, and only those typed Bitmap count
        ' as pictures.
        Dim pictures = resources.GetProperties(BindingFlags.NonPublic Or BindingFlags.Static).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(50, pictures.Count)
        For Each picture In pictures
            Assert.IsType(Of Bitmap)(picture.GetValue(Nothing))
        Next
    End Sub

    <Fact>
    Public Sub MainFormListsEveryPictureByName()
        Using form As New Form1()
            form.Show()
            ' Pumps messages so the Load handler has filled the list before it is inspected.
            Application.DoEvents()
            Dim list = form.Controls.OfType(Of ListView)().Single()
            Assert.Equal(50, list.Items.Count)
            Assert.Contains(list.Items.Cast(Of ListViewItem)(), Function(item) item.Text = "Devil May Cry 3 Dante's Awakening")
            Assert.All(list.Items.Cast(Of ListViewItem)(), Sub(item) Assert.True(list.LargeImageList.Images.ContainsKey(item.ImageKey)))
        End Using
    End Sub

End Class
