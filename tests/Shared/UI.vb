Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test body on one thread that owns the forms, as the program's own UI thread does
''' (the default form instances belong to the thread that made them), and answers the modal
''' windows (ShowDialog, MsgBox, file and colour dialogs) that would otherwise block a test.
''' </summary>
Public Module UI
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()
    Private ReadOnly Tickers As New List(Of System.Windows.Forms.Timer)

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job As Action In Work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             For Each ticker In Tickers
                                 ticker.Dispose()
                             Next
                             Tickers.Clear()
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Lets the forms handle their messages until the condition holds, or for ms.</summary>
    Public Function Pump(ByVal until As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        Dim deadline As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            If until IsNot Nothing AndAlso until() Then Return True
            Thread.Sleep(5)
        Loop While Now < deadline
        Return until Is Nothing
    End Function

    ''' <summary>
    ''' Hands each modal window that opens from now on, until the test body ends, to the next
    ''' handler, in turn.
    ''' </summary>
    Public Sub WhenModal(ByVal ParamArray handlers() As Action(Of Form))
        Dim waiting As New Queue(Of Action(Of Form))(handlers)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim ticker As New System.Windows.Forms.Timer With {.Interval = 30}
        Tickers.Add(ticker)
        AddHandler ticker.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If waiting.Count > 0 AndAlso f.Visible AndAlso f.Modal AndAlso seen.Add(f) Then
                                            If waiting.Count = 1 Then ticker.Stop()
                                            waiting.Dequeue()(f)
                                        End If
                                    Next
                                End Sub
        ticker.Start()
    End Sub

    ''' <summary>A handler that notes the window's caption in captions and clicks the given button.</summary>
    Public Function Answer(ByVal button As String, ByVal captions As List(Of String)) As Action(Of Form)
        Return Sub(box)
                   captions.Add(box.Text)
                   Click(box, button)
               End Sub
    End Function

    ''' <summary>Clicks the button of a window whose text, without its access key, is given.</summary>
    Public Sub Click(ByVal window As Control, ByVal text As String)
        For Each c As Control In window.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then
                CType(c, Button).PerformClick()
                Return
            End If
            If c.HasChildren Then Click(c, text)
        Next
    End Sub
End Module
