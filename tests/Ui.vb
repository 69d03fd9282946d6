Imports System.Reflection
Imports System.Threading
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a thread of its own, as the program's UI thread, in a new temporary working
''' directory, closing its windows at the end, and reads the program's modal messages.
''' </summary>
Module Ui
    ''' <summary>The program's default instances (My.Forms), one set per thread.</summary>
    ReadOnly Property Forms As Global.dorreria.My.MyProject.MyForms
        Get
            Return Global.dorreria.My.MyProject.Forms
        End Get
    End Property

    Sub Run(body As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
                                         body()
                                     Catch ex As Exception
                                         failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                     Finally
                                         For Each window In Application.OpenForms.Cast(Of Form).ToList()
                                             window.Close()
                                         Next
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Starts a timer that closes each message box the program shows and keeps its text: MsgBox is
    ''' modal, so the timer must run before the click that shows it.
    ''' </summary>
    Function CloseMessages() As List(Of String)
        Dim messages As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                       messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        Return messages
    End Function
End Module
