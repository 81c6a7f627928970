Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit
Imports Program = ValdeRio.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps on a new STA thread, where the program's default instances (My.Forms) start
''' fresh. Each message box that the steps reach is answered and its text kept; the forms still open
''' at the end are disposed.
''' </summary>
Friend Module Ui

    Public Function Run(ByVal steps As Action) As List(Of String)
        Dim messages As New List(Of String)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(
            Sub()
                Dim answer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler answer.Tick,
                    Sub()
                        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                            messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                            box.Close()
                        Next
                    End Sub
                answer.Start()
                Try
                    steps()
                Catch ex As Exception
                    failure = ex
                Finally
                    answer.Dispose()
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
        Return messages
    End Function

    ''' <summary>Runs the steps on the main window, shown as at start (its licence message answered).</summary>
    Public Function RunOnMainWindow(ByVal steps As Action(Of ValdeRio.Form1)) As List(Of String)
        Return Run(
            Sub()
                Program.Forms.Form1.Show()
                steps(Program.Forms.Form1)
            End Sub)
    End Function
End Module
