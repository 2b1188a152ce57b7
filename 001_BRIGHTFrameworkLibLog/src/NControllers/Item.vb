Imports System.Web
Imports BRIGHT_Framework_Lib_Log.NEnums
Imports BRIGHT_Framework_Lib_Log.NModels

Namespace NControllers
    ''' <summary>
    ''' Controller to manage Log items
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Item
        '''<summary>
        ''' Create a new Log Item
        '''</summary>
        ''' <param name="iState">State of the Log Item</param>
        ''' <param name="iMessage">Message of the Log Item</param>
        ''' <returns>The new Log Item</returns>
        ''' <remarks></remarks>
        Protected Friend Function mCreate(ByVal iState As EState, ByVal iMessage As String) As NModels.Item
            Dim vItem As NModels.Item

            vItem = Activator.CreateInstance(mGetType())
            vItem.pState = iState
            vItem.pMessage = iMessage
            vItem.pStack = mGetStack()

            Return vItem
        End Function

        '''<summary>
        ''' Create a new Log Item
        '''</summary>
        ''' <param name="iState">State of the Log Item</param>
        ''' <param name="iException">Exception of the Log Item</param>
        ''' <returns>The ned the Log Item</returns>
        ''' <remarks></remarks>
        Protected Friend Function mCreate(ByVal iState As EState, ByVal iException As Exception) As NModels.Item
            Dim vItem As NModels.Item

            vItem = Activator.CreateInstance(mGetType())
            vItem.pState = iState
            vItem.pMessage = If(iException IsNot Nothing, iException.Message, "Empty exception")
            vItem.pStack = mGetStack(iException)

            Return vItem
        End Function

        '''<summary>
        ''' Gets the type of a Log Item
        '''</summary>
        ''' <returns>The type of a Log Item</returns>
        ''' <remarks></remarks>
        Private Function mGetType() As Type
            Dim vType As Type = GetType(NModels.Item)

            If HttpContext.Current IsNot Nothing Then vType = GetType(NModels.NItems.Web)

            Return vType
        End Function

        '''<summary>
        ''' Gets the stack trace of the Log Item
        '''</summary>
        ''' <param name="iException">Exception of the Log Item</param>
        ''' <returns>The stack trace of the Log Item</returns>
        ''' <remarks></remarks>
        Private Function mGetStack(Optional ByVal iException As Exception = Nothing) As String
            Dim vStack As String = ""
            Dim vStackTrace As StackTrace
            Dim vStackFrame As StackFrame

            Try
                'Prepara el stacktrace inicial
                If iException IsNot Nothing AndAlso iException.StackTrace IsNot Nothing Then vStack = iException.StackTrace

                'Prepara el stacktrace propio
                vStackTrace = New StackTrace(True)
                If vStackTrace.FrameCount > 0 Then
                    'Añade una línea de separación si hay caracteres en el stacktrace
                    If vStack.Length > 0 Then vStack += vbNewLine & "-------------------------------" & vbNewLine

                    For Each vStackFrame In vStackTrace.GetFrames()
                        If vStackFrame.GetFileName() Is Nothing Then Continue For

                        vStack += vStackFrame.ToString()
                    Next
                End If
            Catch vException As Exception
            End Try

            Return vStack
        End Function
    End Class
End Namespace
