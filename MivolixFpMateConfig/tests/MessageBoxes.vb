Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Closes each message box that the form opens, and keeps its strings.
Friend NotInheritable Class MessageBoxes
    Implements IDisposable

    Private ReadOnly timer As New Timer With {.Interval = 50}
    Public ReadOnly Texts As New List(Of String)

    Public Sub New()
        AddHandler timer.Tick, AddressOf CloseBoxes
        timer.Start()
    End Sub

    Private Sub CloseBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            Texts.Add(String.Join(" ", box.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic) _
                .Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(box)))))
            box.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

' Form0_Main as the program shows it, with the stand-in printer of the given attributes.
Friend Module Program
    Public Function ShowForm(Optional ByVal printer As String = Nothing) As Form0_Main
        Dim path As String = Nothing
        If printer IsNot Nothing Then
            path = IO.Path.GetTempFileName()
            IO.File.WriteAllText(path, "<printer " & printer & " />")
        End If
        Environment.SetEnvironmentVariable("MIVOLIX_FP_STANDIN_PRINTER", path)
        Dim form As New Form0_Main()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Selects the tab that holds the control, so that its Visible tells what the user sees.
    Public Function OnItsTab(Of T As Control)(ByVal ctrl As T) As T
        Dim parent As Control = ctrl.Parent
        While parent IsNot Nothing
            If TypeOf parent Is TabPage Then CType(parent.Parent, TabControl).SelectedTab = CType(parent, TabPage)
            parent = parent.Parent
        End While
        Return ctrl
    End Function

    ' Clicks the button with the message boxes closed, and returns their strings.
    Public Function Click(ByVal button As Button) As List(Of String)
        OnItsTab(button)
        Using boxes As New MessageBoxes()
            button.PerformClick()
            Return boxes.Texts
        End Using
    End Function
End Module
