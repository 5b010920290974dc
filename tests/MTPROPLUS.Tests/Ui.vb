Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' The program's forms are default instances that belong to the thread that made them, so every
''' test that touches them runs on this one thread.
''' </summary>
Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly owner As Thread = StartOwner()

    Private Function StartOwner() As Thread
        Dim t As New Thread(Sub()
                                For Each action In work.GetConsumingEnumerable()
                                    action()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Runs action on the forms' thread and rethrows what it threw.
    ''' </summary>
    Public Sub OnUi(ByVal action As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            work.Add(Sub()
                         Try
                             action()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then
            ExceptionDispatchInfo.Capture(failure).Throw()
        End If
    End Sub

    ''' <summary>
    ''' Pumps messages until condition holds; False after seconds.
    ''' </summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            If DateTime.Now > until Then
                Return False
            End If
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return True
    End Function
End Module
