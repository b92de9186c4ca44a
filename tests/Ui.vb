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

    Function OpenMain() As frmMain
        Registry.SetValue(UserKey, "emailreg", "tester@example.com")
        Dim main As New frmMain()
        main.Show()
        Application.DoEvents()
        Return main
    End Function
End Module
