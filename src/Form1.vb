''' <summary>
''' Lists every resource by name in the list view, each shown with its image.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each entry As System.Collections.DictionaryEntry In My.Resources.ResourceManager.GetResourceSet(Globalization.CultureInfo.CurrentUICulture, True, True)
            ImageList1.Images.Add(CStr(entry.Key), CType(entry.Value, Bitmap))
            ' Passing the name again as the image key links each item to the image stored under
            ' that name just above.
            ListView1.Items.Add(CStr(entry.Key), CStr(entry.Key))
        Next
    End Sub

End Class
