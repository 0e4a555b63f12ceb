<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Helpers

    ''' <summary>The main form as the program creates it and shows it.</summary>
    Public Function OpenMainForm() As ConsolusMessageMaker
        Dim form As New ConsolusMessageMaker()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Presses Valider, answers its message box and returns the clipboard's text.</summary>
    Public Function Validate(ByVal form As ConsolusMessageMaker) As String
        Using box As New Answer("Information...", "OK")
            form.BoutonValider.PerformClick()
            Assert.True(box.Shown)
        End Using
        Return Clipboard.GetText()
    End Function

End Module

''' <summary>
''' Answers, as a user would, the next window titled Title that the program shows: types FileName
''' into a file dialog's name box, if given, then presses the button that reads Button, or closes
''' the window when there is none. Watching stops when this is disposed.
''' </summary>
Friend Class Answer
    Implements IDisposable

    Private ReadOnly Watch As New Timer() With {.Interval = 50}

    Public Shown As Boolean

    ''' <summary>The text of the message box answered (Mono's message box paints it from a field).</summary>
    Public Message As String

    Public Sub New(ByVal title As String, Optional ByVal button As String = Nothing, Optional ByVal fileName As String = Nothing)
        AddHandler Watch.Tick,
            Sub()
                Dim window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Text = title)
                If window Is Nothing Then Return
                Watch.Stop()
                Shown = True
                Try
                    Message = CStr(window.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(window))
                    If fileName IsNot Nothing Then
                        window.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                    End If
                    If button Is Nothing Then
                        window.Close()
                    Else
                        window.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                    End If
                Catch
                    ' A window that can't be answered is closed, so that the test goes on and fails.
                    window.Close()
                End Try
            End Sub
        Watch.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Watch.Dispose()
    End Sub

End Class

''' <summary>Records each Console.Write that reaches the console.</summary>
Friend Class ConsoleRecorder
    Inherits IO.StringWriter

    Public ReadOnly Writes As New List(Of String)

    Public Sub New()
        Console.SetOut(Me)
    End Sub

    Public Overrides Sub Write(ByVal value As String)
        Writes.Add(value)
        MyBase.Write(value)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Console.SetOut(New IO.StreamWriter(Console.OpenStandardOutput()) With {.AutoFlush = True})
        MyBase.Dispose(disposing)
    End Sub

End Class
