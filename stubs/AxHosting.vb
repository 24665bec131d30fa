' Stand-in for Windows' ActiveX hosting, which Mono lacks. The start hands it the main form before
' the form is shown: it takes each AxHost off the window (on Windows the control is invisible
' while the program runs, and Mono can't give an AxHost a window), creates the class whose Guid
' is the control's CLSID as the AxHost's instance, calls the wrapper's AttachInterfaces and
' CreateSink as Windows would, and, since Mono's ConnectionPointCookie can't, hands the wrapper's
' event multicaster to the control as its event sink.
Imports System.Reflection
Imports System.Runtime.InteropServices

Public Module AxHosting

    Private Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Public Sub Host(ByVal form As Form)
        For Each ax As AxHost In AxHosts(form)
            ax.Parent.Controls.Remove(ax)
            Activate(ax)
        Next
    End Sub

    Private Function AxHosts(ByVal parent As Control) As List(Of AxHost)
        Dim found As New List(Of AxHost)
        For Each child As Control In parent.Controls
            If TypeOf child Is AxHost Then found.Add(CType(child, AxHost)) Else found.AddRange(AxHosts(child))
        Next
        Return found
    End Function

    Private Function ControlClass(ByVal clsid As Guid) As Type
        For Each library As Assembly In AppDomain.CurrentDomain.GetAssemblies()
            Try
                For Each candidate As Type In library.GetTypes()
                    If candidate.IsClass AndAlso candidate.IsDefined(GetType(GuidAttribute), False) AndAlso candidate.GUID = clsid Then Return candidate
                Next
            Catch ex As ReflectionTypeLoadException
            End Try
        Next
        Return Nothing
    End Function

    Private Sub Activate(ByVal ax As AxHost)
        Dim clsid As AxHost.ClsidAttribute = CType(Attribute.GetCustomAttribute(ax.GetType(), GetType(AxHost.ClsidAttribute)), AxHost.ClsidAttribute)
        Dim control As Type = ControlClass(New Guid(clsid.Value))
        If control Is Nothing Then Exit Sub
        Dim ocx As Object = Activator.CreateInstance(control)
        GetType(AxHost).GetField("instance", Members).SetValue(ax, ocx)
        ax.GetType().GetMethod("AttachInterfaces", Members).Invoke(ax, Nothing)
        ax.GetType().GetMethod("CreateSink", Members).Invoke(ax, Nothing)
        Dim sink As Object = ax.GetType().GetField("eventMulticaster", Members).GetValue(ax)
        If sink IsNot Nothing Then ocx.Advise(sink)
    End Sub

End Module
