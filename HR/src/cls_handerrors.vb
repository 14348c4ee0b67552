''' <summary>
''' Appends exception reports to Test.txt in the application startup folder, writing one block per
''' stack frame between two separator lines, and can show the message to the user. The reporting
''' constructor and GlobalUnhandledException walk the stack trace in the same way: they copy each
''' frame's details into the six private fields through their properties, then call read(), which
''' formats whatever those fields hold at that moment. The fields act as a scratch buffer, so every
''' property must be set before each read() call. The parameterless constructor writes nothing and
''' leaves every field Nothing.
''' </summary>
Public Class cls_handerrors
    Private method As String
    Private column As String
    Private line As String
    Private filename As String
    Private dis As String
    Private number As String
    Sub New()

    End Sub


    ''' <summary>
    ''' Logs ex as soon as the object is constructed; show_message defaults to True, so callers that
    ''' only want the file entry must pass False.
    ''' </summary>
    Sub New(ByVal ex As System.Exception, Optional ByVal show_message As Boolean = True)

        Dim newline As String = vbNewLine & "=======================================================================================" & vbNewLine

        My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\Test.txt", newline, True)

        ' The True argument asks for file, line and column data, which come back as 0 when no
        ' debug symbols are available.
        Dim st As New StackTrace(ex, True)

        Dim i As Int32 = st.FrameCount
        ' Only the two innermost frames are logged when there are more than two; otherwise every
        ' frame is logged. For example, 5 frames log frames 0 and 1, 2 frames log both, and 0
        ' frames write only the two separators.
        If i > 2 Then
            i = 0
            While i < 2
                Dim sf As New StackFrame

                sf = st.GetFrame(i)

                Dim methodName As String = sf.GetMethod.Name

                ' These locals shadow the fields with the same names, so the values reach read()
                ' only through the property assignments below.
                Dim column As String = sf.GetFileColumnNumber().ToString()

                Dim filename As String = sf.GetMethod.DeclaringType.Name

                Dim line As String = sf.GetFileLineNumber

                disper = ex.Message
                columnper = column
                lineper = line
                filenameper = filename
                methodper = methodName
                ' Now is stored as the time for each block, while read() takes the date separately
                ' from GlobalVariables2.ServerDate.
                numberper = Now

                read()
                i += 1
            End While
        Else
            i = 0
            While i < st.FrameCount
                Dim sf As New StackFrame

                sf = st.GetFrame(i)

                Dim methodName As String = sf.GetMethod.Name

                Dim column As String = sf.GetFileColumnNumber().ToString()

                Dim filename As String = sf.GetMethod.DeclaringType.Name

                Dim line As String = sf.GetFileLineNumber

                disper = ex.Message
                columnper = column
                lineper = line
                filenameper = filename
                methodper = methodName
                numberper = Now

                read()
                i += 1
            End While
        End If
        My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\Test.txt", newline, True)

        If show_message = True Then


            MsgBox(ex.Message)

        End If
    End Sub

    Public Property methodper() As String
        Get
            Return method
        End Get
        Set(ByVal value As String)
            method = value
        End Set
    End Property
    Public Property columnper() As String
        Get
            Return column
        End Get
        Set(ByVal value As String)
            column = value
        End Set
    End Property
    Public Property lineper() As Object
        Get
            Return line
        End Get
        Set(ByVal value As Object)
            line = value
        End Set
    End Property

    Public Property filenameper() As String
        Get
            Return filename
        End Get
        Set(ByVal value As String)
            filename = value
        End Set
    End Property
    Public Property disper() As String
        Get
            Return dis
        End Get
        Set(ByVal value As String)
            dis = value
        End Set
    End Property
    Public Property numberper() As Object
        Get
            Return number
        End Get
        Set(ByVal value As Object)
            number = value
        End Set
    End Property

    ''' <summary>
    ''' Its parameters match the AppDomain UnhandledException event; it logs the same way as the
    ''' reporting constructor under a different header and always shows a fixed message instead of
    ''' ex.Message.
    ''' </summary>
    Public Sub GlobalUnhandledException(sender As [Object], args As UnhandledExceptionEventArgs)

        Dim ex As Exception = DirectCast(args.ExceptionObject, Exception)
        Dim newline As String = vbNewLine & "un handle exception=======================================================================================" & vbNewLine

        My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\Test.txt", newline, True)

        Dim st As New StackTrace(ex, True)

        Dim i As Int32 = st.FrameCount
        If i > 2 Then
            i = 0
            While i < 2
                Dim sf As New StackFrame

                sf = st.GetFrame(i)
                Dim methodName As String = sf.GetMethod.Name

                Dim column As String = sf.GetFileColumnNumber().ToString()

                Dim filename As String = sf.GetMethod.DeclaringType.Name

                Dim line As String = sf.GetFileLineNumber

                disper = ex.Message
                columnper = column
                lineper = line
                filenameper = filename
                methodper = methodName
                numberper = Now

                read()
                i += 1
            End While
        Else
            i = 0
            While i < st.FrameCount
                Dim sf As New StackFrame

                sf = st.GetFrame(i)

                Dim methodName As String = sf.GetMethod.Name
                Dim column As String = sf.GetFileColumnNumber().ToString()
                Dim filename As String = sf.GetMethod.DeclaringType.Name
                Dim line As String = sf.GetFileLineNumber

                disper = ex.Message
                columnper = column
                lineper = line
                filenameper = filename
                methodper = methodName
                numberper = Now

                read()
                i += 1
            End While
        End If
        My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\Test.txt", newline, True)
        MsgBox("حدث خطا مل بالبرنامج")
    End Sub


    ''' <summary>
    ''' Builds one labelled block from the current field values, ending in a dashed line, and
    ''' appends it; the True flag appends rather than overwrites, so Test.txt grows with every
    ''' report.
    ''' </summary>
    Sub read()

        Dim newline As String = vbNewLine & "errro date               :  " & GlobalVariables2.ServerDate & vbNewLine & "error discrption         :  " & Me.disper & vbNewLine & "error time               :  " & Me.numberper & vbNewLine & "error column             :  " & Me.columnper & vbNewLine & "error method             :  " & Me.methodper & vbNewLine & "error file name          :  " & Me.filenameper & vbNewLine & "error line number        :  " & Me.lineper & vbNewLine & "--------------------------------------------------------------------------------------"

        ''writing the exception to a file named test.txt
        My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\Test.txt", newline, True)


    End Sub

End Class
