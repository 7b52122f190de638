Imports Microsoft.Win32

Public Class RegistrationTests
    <Fact>
    Public Sub RegistrationAddsAndRemovesTheCategoryKey()
        ' A fresh random CLSID key, so no existing registration is touched; it is deleted at the
        ' end.
        Dim classKey As String = "CLSID\{" & Guid.NewGuid().ToString().ToUpper() & "}"
        Registry.ClassesRoot.CreateSubKey(classKey & "\Implemented Categories").Close()
        Dim category As String = classKey & "\Implemented Categories\{B56A7C42-83D4-11D2-A2E9-080009B6F22B}"
        ' Both calls take the key path with its hive prefix; one must add the category subkey and
        ' the other remove it.
        DLUtility.RegisterFunction("HKEY_CLASSES_ROOT\" & classKey)
        Assert.NotNull(Registry.ClassesRoot.OpenSubKey(category))
        DLUtility.UnregisterFunction("HKEY_CLASSES_ROOT\" & classKey)
        Assert.Null(Registry.ClassesRoot.OpenSubKey(category))
        Registry.ClassesRoot.DeleteSubKeyTree(classKey)
    End Sub
End Class
