' Collects named start and stop time pairs in memory and writes them as a text report to the path
' given to the constructor. Each entry becomes its description padded to 40 characters, an arrow
' and the elapsed time, followed by a blank line.
Namespace ContactNet.fendalia.common
Public Class TimeManager

    Private LSTTimeStamp As New List(Of TimeProcess)
    Private path As String


    Public Sub New(ByVal path As String)

        Me.path = path


    End Sub


    Public Sub add(ByVal startTime As DateTime, ByVal stopTime As DateTime, ByVal Description As String)
        LSTTimeStamp.Add(New TimeProcess(startTime, stopTime, Description))
    End Sub


    ''' <summary>
    ''' The file is overwritten with the text built so far on each pass, so after the loop it holds
    ''' every entry; with no entries the file is not written at all.
    ''' </summary>
    Public Sub toFile()
        Dim str As String = ""

        For Each timeProc As TimeProcess In LSTTimeStamp
            ' PadRight only pads, so a description longer than 40 characters is kept whole and
            ' shifts the arrow right.
            str += timeProc.Description.PadRight(40) & " --> " & timeProc.TimeSpan().ToString() & vbCrLf & vbCrLf
            System.IO.File.WriteAllText(path, str)
        Next

    End Sub



    Private Class TimeProcess


        Private mStartTimeStamp As DateTime
        Public Property StartTimeStamp() As DateTime
            Get
                Return mStartTimeStamp
            End Get
            Set(ByVal Value As DateTime)
                mStartTimeStamp = Value
            End Set
        End Property


        Private mStopTimeStamp As DateTime
        Public Property StopTimeStamp() As DateTime
            Get
                Return mStopTimeStamp
            End Get
            Set(ByVal Value As DateTime)
                mStopTimeStamp = Value
            End Set
        End Property

        Public Description As String

        Public ReadOnly Property TimeSpan() As System.TimeSpan
            Get
                ' Stop minus start; a stop earlier than the start gives a negative span, which
                ' ToString prints with a leading minus.
                Return StopTimeStamp.Subtract(StartTimeStamp)
            End Get
        End Property


        Public Sub New(ByVal startTime As DateTime, ByVal stopTime As DateTime, ByVal Description As String)

            StartTimeStamp = startTime
            StopTimeStamp = stopTime
            Me.Description = Description

        End Sub

    End Class

End Class
End Namespace
