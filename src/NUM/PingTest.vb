Namespace NUM

    ''' <summary>
    ''' Sends one ICMP echo to PingTarget and waits at most PingWaitTime milliseconds for the reply.
    ''' </summary>
    Public Class PingTest

        Public PingWaitTime As Integer
        Public PingTarget As String
        Public PingResponseTF As Boolean
        Public PingResponseTime As Long

        Public Sub DoTest()
            PingResponseTF = False
            Try
                Using objPing As New Net.NetworkInformation.Ping
                    Dim objReply As Net.NetworkInformation.PingReply = objPing.Send(PingTarget, PingWaitTime)
                    If objReply.Status = Net.NetworkInformation.IPStatus.Success Then
                        PingResponseTF = True
                        PingResponseTime = objReply.RoundtripTime
                    End If
                End Using
            Catch ex As Exception
                ' A target that cannot be pinged counts as no reply.
            End Try
        End Sub

    End Class

End Namespace
