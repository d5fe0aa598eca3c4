''' <summary>
''' Asks wininet's InternetGetConnectedState for the machine's connection flags and turns them into
''' a text label and a Connected flag. The constructor runs the check once, so both properties
''' describe the state at construction until CheckInetConnection is called again. Flags are tested
''' in a fixed priority (LAN, modem, configured, proxy, RAS, offline), and the first set bit decides
''' the result.
''' </summary>
Public Class clsConnection
    ''' <summary>
    ''' Each member's value is the bit mask that CheckInetConnection tests in the flag word.
    ''' </summary>
    Public Enum InetConnState
        modem = 1
        lan = 2
        proxy = 4
        ras = 16
        offline = 32
        configured = 64
    End Enum
    Public Property ConnectionStateString As String
    Public Property Connected As Boolean
    Public Sub CheckInetConnection()
        Dim result As Long = Nothing
        Dim myConnStatus As InetConnState

        ' A False return means no connection, whatever the flag word holds.
        If InternetGetConnectedState(result, 0) Then
            'Returns the results of the sysntax 'result And 2' to _
            ' the myConnStatus PropDefinition

            'LAN is bit 2 this statement is saying If bit 2 is a 1.
            myConnStatus = (result And 2)
            ' A nonzero masked value counts as True. For example, result = 18 (16 + 2) reports
            ' "LAN." because LAN is tested before RAS.
            If myConnStatus Then
                ConnectionStateString = "LAN."
                Connected = True
            Else
                'modem is bit 1
                myConnStatus = (result And 1)
                If myConnStatus Then
                    ConnectionStateString = "Modem."
                    Connected = True
                Else
                    'Connection is configured is bit 7
                    myConnStatus = (result And 64)
                    If myConnStatus Then
                        ConnectionStateString = "Configured."
                        Connected = True
                    Else
                        'Proxy bit 3
                        myConnStatus = (result And 4)
                        If myConnStatus Then
                            ConnectionStateString = "Proxy"
                            Connected = True
                        Else
                            'RAS is bit 5
                            myConnStatus = (result And 16)
                            If myConnStatus Then
                                ConnectionStateString = "RAS."
                                Connected = True
                            Else
                                'Offline bit 6
                                myConnStatus = (result And 32)
                                ' If the call succeeds but none of the six tested bits is set,
                                ' neither property is assigned and both keep their earlier values.
                                ' On the first call these are Nothing and False.
                                If myConnStatus Then
                                    ConnectionStateString = "Offline."
                                    ' This is the only success path that leaves Connected False.
                                    Connected = False
                                End If
                            End If
                        End If
                    End If
                End If
            End If

        Else
            ConnectionStateString = "Not Connected."
            Connected = False
        End If
    End Sub
    Sub New()
        CheckInetConnection()
    End Sub

    Private Declare Function InternetGetConnectedState Lib "wininet.dll" (ByRef lpSFlags As Integer, ByVal dwReserved As Integer) As Boolean


End Class
