''' <summary>
''' Checks the search window's layout, a single tab control whose nine pages each hold one browser,
''' and that the program's startup class creates that window as its main form.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub MainWindowHoldsNineEngineTabsInOrderEachWithItsBrowser()
        Using form As New QuikSearchMainForm()
            Assert.Equal("QuikSearch UK", form.Text)
            ' Assert.Single fails unless the form has exactly one child control.
            Dim tabs = Assert.IsType(Of TabControl)(Assert.Single(form.Controls))
            Dim titles As New List(Of String)
            For Each page As TabPage In tabs.TabPages
                titles.Add(page.Text)
                Assert.IsType(Of WebBrowser)(Assert.Single(page.Controls))
            Next
            Assert.Equal({"Google", "Yahoo", "AltaVista", "Ask Jeeves", "MSN Search", "Lycos", "AOL Search", "Dogpile", "About QuikSearch"}, titles)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartMakesTheMainWindowItsMainForm()
        Dim start = GetType(QuikSearchMainForm).Assembly.EntryPoint.DeclaringType
        Dim app = Activator.CreateInstance(start)
        Const Hidden = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' OnCreateMainForm must run before MainForm is read, since the property is asserted to
        ' hold the created window.
        start.GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Assert.IsType(Of QuikSearchMainForm)(start.GetProperty("MainForm", Hidden).GetValue(app)).Dispose()
    End Sub

End Class
