''' <summary>
''' Lists each resource by name, pairing every list item with the image stored under that name.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each entry As DictionaryEntry In My.Resources.ResourceManager.GetResourceSet(Globalization.CultureInfo.CurrentUICulture, True, True)
            ' The cast requires every resource to be an Image.
            ImageList1.Images.Add(CStr(entry.Key), CType(entry.Value, Image))
            ListView1.Items.Add(CStr(entry.Key), CStr(entry.Key))
        Next
    End Sub

End Class
