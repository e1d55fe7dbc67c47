Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Reaches the forms' private handlers and Friend controls, as the tests have no other way in.</summary>
Friend Module Reach
    Private Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Friend Sub Raise(target As Object, handler As String, ParamArray args As Object())
        target.GetType().GetMethod(handler, Members).Invoke(target, args)
    End Sub

    Friend Function Part(Of T)(target As Object, name As String) As T
        Dim member As PropertyInfo = target.GetType().GetProperty(name, Members)
        If member IsNot Nothing Then Return DirectCast(member.GetValue(target), T)
        Return DirectCast(target.GetType().GetField(name, Members).GetValue(target), T)
    End Function

    Friend Sub SetPart(target As Object, name As String, value As Object)
        target.GetType().GetField(name, Members).SetValue(target, value)
    End Sub

    ''' <summary>The program's own default instance of a form, as My.Forms hands it to the code.</summary>
    Friend Function DefaultForm(Of T)() As T
        Dim project As Type = GetType(Arrange_Dice.ArrangeDiceForm).Assembly.GetType("Arrange_Dice.My.MyProject")
        Dim forms As Object = project.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Return Part(Of T)(forms, GetType(T).Name)
    End Function
End Module

''' <summary>A Random that gives the dice the test names, in order.</summary>
Friend Class ScriptedDice
    Inherits Random
    Private ReadOnly faces As Queue(Of Integer)

    Friend Sub New(ParamArray rolls As Integer())
        faces = New Queue(Of Integer)(rolls)
    End Sub

    Public Overrides Function [Next](minValue As Integer, maxValue As Integer) As Integer
        Return faces.Dequeue()
    End Function
End Class

''' <summary>Closes every modal window that opens while it runs, and keeps what each one said.</summary>
Friend Class ModalCloser
    Implements IDisposable
    Private WithEvents ticker As New Timer With {.Interval = 100}
    Friend ReadOnly Seen As New List(Of String)

    Friend Sub New()
        ticker.Start()
    End Sub

    Private Sub ticker_Tick(sender As Object, e As EventArgs) Handles ticker.Tick
        For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If window.Modal Then
                Dim message As FieldInfo = window.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Seen.Add(If(message Is Nothing, window.Name, CStr(message.GetValue(window))))
                window.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub
End Class
