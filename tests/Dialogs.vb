Imports System.IO
Imports System.Reflection
Imports Keyword_Expander
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers, in turn, each dialog or message box that a click opens, as a user would: a timer
''' finds the newly shown form and hands it to the next answer.
''' </summary>
Friend Module Dialogs

    Friend Sub Answering(ByVal click As Action, ByVal ParamArray answers() As Action(Of Form))
        Dim seen As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim n As Integer = 0
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim f As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(o) o.Visible AndAlso Not seen.Contains(o))
                                       If f Is Nothing Then Exit Sub
                                       seen.Add(f)
                                       ' A form that no answer expects is closed, so a test never hangs on it.
                                       Dim answer As Action(Of Form) = If(n < answers.Length, answers(n), Sub(o) o.Close())
                                       n += 1
                                       f.BeginInvoke(answer, f)
                                   End Sub
            timer.Start()
            click()
        End Using
        Assert.Equal(answers.Length, n)
    End Sub

    Friend Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

    Friend Sub Press(ByVal f As Form, ByVal button As String)
        f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
    End Sub

    ''' <summary>An answer that notes a message box's text and presses one of its buttons.</summary>
    Friend Function Note(ByVal messages As List(Of String), Optional ByVal button As String = "OK") As Action(Of Form)
        Return Sub(box)
                   messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                   Press(box, button)
               End Sub
    End Function

    ''' <summary>An answer that types a file name into an open or save dialog and accepts it.</summary>
    Friend Function Choose(ByVal path As String, ByVal button As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   Press(f, button)
               End Sub
    End Function

End Module

''' <summary>
''' The main window as the program starts it, with no key file beside the program; every form
''' still open is closed after each test.
''' </summary>
Public MustInherit Class MainWindow
    Implements IDisposable

    Protected ReadOnly main As New frmMain
    Protected Shared ReadOnly NL As String = Environment.NewLine

    Protected Sub New()
        File.Delete(modWebServices.KeyFilePath)
        Me.main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

End Class
