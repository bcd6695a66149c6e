' Stand-in for System.Diagnostics.Process. Mono here never hands Process.Start(file or address) on
' to the desktop's handler: it tries to run the file or the address itself and fails ("Access
' denied", "Cannot find the specified file"). This one starts xdg-open with it instead. The other
' members the program calls go to the framework's Process unchanged.
Namespace System.Diagnostics

    Public Class Process
        Private Shared ReadOnly Framework As Type = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")
        Private ReadOnly real As Object = Activator.CreateInstance(Framework)

        Public Property StartInfo As ProcessStartInfo
            Get
                Return real.StartInfo
            End Get
            Set(value As ProcessStartInfo)
                real.StartInfo = value
            End Set
        End Property

        Public ReadOnly Property StandardOutput As IO.StreamReader
            Get
                Return real.StandardOutput
            End Get
        End Property

        Public Function Start() As Boolean
            Return real.Start()
        End Function

        ''' <summary>
        ''' Opens a file or an address with the desktop's handler, as the shell does on Windows.
        ''' </summary>
        Public Shared Function Start(fileName As String) As Process
            Dim opener As New Process With {
                .StartInfo = New ProcessStartInfo("xdg-open", """" & fileName.Replace("""", "\""") & """") With {.UseShellExecute = False}
            }
            opener.Start()
            Return opener
        End Function
    End Class
End Namespace
