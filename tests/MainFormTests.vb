''' <summary>
''' Runs the whole application, lets a timer read the list view and close the main form, then checks
''' the names shown and that shutdown happened.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub StartingTheProgramShowsEveryPictureByNameAndClosingItShutsDown()
        Dim app As New Global.My.MyApplication()
        Dim shown As String() = Nothing
        Dim shutDown = False
        ' The timer ticks on the UI thread once the message loop inside Run is going, so the form
        ' has loaded before it is read.
        Dim closer As New Timer With {.Interval = 500}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    Dim form = DirectCast(Application.OpenForms(0), Form1)
                                    shown = form.ListView1.Items.Cast(Of ListViewItem)().Select(Function(item) item.Text).ToArray()
                                    form.Close()
                                End Sub
        AddHandler app.Startup, Sub() closer.Start()
        AddHandler app.Shutdown, Sub() shutDown = True
        ' Run blocks until closing the main form ends the application.
        app.Run(New String() {})
        Dim names = Global.My.Resources.ResourceManager.GetResourceSet(Globalization.CultureInfo.CurrentUICulture, True, True).Cast(Of Collections.DictionaryEntry)().Select(Function(entry) CStr(entry.Key))
        ' Both sides are sorted because the order in which a resource set yields its entries is
        ' not fixed.
        Assert.Equal(names.OrderBy(Function(name) name), shown.OrderBy(Function(name) name))
        Assert.Equal(54, shown.Length)
        Assert.True(shutDown)
    End Sub

End Class
