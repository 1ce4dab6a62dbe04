Imports System.Collections.Concurrent
Imports System.Linq
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Each test runs in a fresh working directory holding a copy of the shipped Resource/ folder,
''' as the program runs in its build output folder, and closes every form it left open.
''' </summary>
Public MustInherit Class InResourceFolder
    Implements IDisposable

    Private ReadOnly previous As String = Environment.CurrentDirectory
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, "Resource"))
        For Each wav In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resource"))
            File.Copy(wav, Path.Combine(Folder, "Resource", Path.GetFileName(wav)))
        Next
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>A file of the given name in the working directory, for the file dialog to pick.</summary>
    Protected Function MakeFile(name As String, contents As String) As String
        Dim fullName = Path.Combine(Folder, name)
        File.WriteAllText(fullName, contents)
        Return fullName
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        OnUiThread(Sub()
                       For Each open In Application.OpenForms.Cast(Of Form)().ToList()
                           open.Dispose()
                       Next
                   End Sub)
        Environment.CurrentDirectory = previous
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' Drives forms as a user would. Under Mono the OpenFileDialog and the MessageBox are forms in
''' Application.OpenForms; a Timer started before the click ticks inside their modal loops.
''' </summary>
Public Module Ui
    ' Mono keeps a window's messages on the thread that made it, and its file dialog calls back to
    ' that thread, so every test runs its forms on this one thread, as the program does.
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim thread As New Thread(Sub()
                                     For Each item In work.GetConsumingEnumerable()
                                         item()
                                     Next
                                 End Sub) With {.IsBackground = True}
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Return thread
    End Function

    Public Sub OnUiThread(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     End Try
                     done.Set()
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Public Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Public Sub Click(form As Form, name As String)
        Find(Of Button)(form, name).PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks a button; the file dialog it opens is given fileName and accepted, each message
    ''' box is answered OK. Returns the texts of the message boxes, in order. The ticks are half a
    ''' second apart: Mono's file dialog deadlocks when Open is clicked while it still fills its
    ''' file list.
    ''' </summary>
    Public Function ClickChoosing(form As Form, name As String, fileName As String) As List(Of String)
        Dim messages As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim inFolder = False
        Dim timer As New Windows.Forms.Timer With {.Interval = 500}
        AddHandler timer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.GetType().Namespace = "System.Windows.Forms" AndAlso answered.Add(f)).ToList()
                    Dim buttons = dialog.Controls.OfType(Of Button)()
                    If dialog.GetType().Name = "MessageBoxForm" Then
                        messages.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                        buttons.First(Function(b) b.Text = "OK").PerformClick()
                    Else
                        ' Open on a folder's path first moves the dialog there, as the last
                        ' folder it remembers may be gone; on the next tick Open takes the file.
                        dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = If(inFolder, fileName, Path.GetDirectoryName(fileName))
                        If Not inFolder Then answered.Remove(dialog)
                        inFolder = True
                        buttons.First(Function(b) b.Text = "Open").PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        Click(form, name)
        timer.Dispose()
        Return messages
    End Function
End Module
