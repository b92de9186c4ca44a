Imports System.Linq
Imports System.Reflection
Imports Microsoft.Win32
Imports belralia.ui.mctl.main

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the main window as the program does, for a user whose registration is done, and reaches
''' what a user or a page would do to it.
''' </summary>
Module Ui
    Public Const UserKey As String = "HKEY_CURRENT_USER\Software\eldeto\tubestream"
    Public Const AdClick As String = "http://pagead2.googlesyndication.com/pagead/iclk?sa=l&adurl=http://shop.example/"

    ''' <summary>
    ''' Mono's engine-less WebBrowser stops navigating in every browser once any one is disposed or
    ''' finalized, until a new one is made; so the forms that earlier tests left are finalized first.
    ''' </summary>
    Function NewMain() As frmMain
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Return New frmMain()
    End Function

    Function OpenMain() As frmMain
        Registry.SetValue(UserKey, "emailreg", "tester@example.com")
        Dim main As frmMain = NewMain()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Raises a control's event as the control itself does, through its On... method.</summary>
    Sub Raise(ByVal target As Object, ByVal onMethod As String, ByVal args As EventArgs)
        Dim method As MethodInfo = target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {args.GetType()}, Nothing)
        method.Invoke(target, {args})
    End Sub

    ''' <summary>
    ''' Acts on the open form of type T once it shows, from inside the modal loop that shows it.
    ''' </summary>
    Function WhenShown(Of T As Form)(ByVal act As Action(Of T), Optional ByVal title As String = Nothing) As Timer
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim form As T = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) title Is Nothing OrElse f.Text = title)
                                   If form IsNot Nothing AndAlso form.Visible Then
                                       timer.Dispose()
                                       act(form)
                                   End If
                               End Sub
        timer.Start()
        Return timer
    End Function

    ''' <summary>
    ''' A link clicked on a page of Mono's WebBrowser, which has no engine here: the page counts as
    ''' loaded at pageAddress (what the engine records when a page commits), then Navigating is
    ''' raised for the link. Returns whether the navigation was cancelled.
    ''' </summary>
    Function ClickLink(ByVal browser As WebBrowser, ByVal pageAddress As String, ByVal link As String) As Boolean
        GetType(WebBrowser).GetField("url", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(browser, pageAddress)
        Dim e As New WebBrowserNavigatingEventArgs(New Uri(link), "")
        Raise(browser, "OnNavigating", e)
        Return e.Cancel
    End Function
End Module
