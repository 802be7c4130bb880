Option Strict On
Option Explicit On 
Module modRegistration


    ''' <summary>
    ''' Module-level flags that CheckVersion fills and the properties below expose. They keep their
    ''' values between calls, and CheckVersion only ever sets IsExpired to True, never back to
    ''' False.
    ''' </summary>
    Public pIsDemo As Boolean
    Public pIsFirst As Boolean
    Public pIsExpired As Boolean
    Public dExpireDate As Date
    Public pCurrentVersion As String
    Public pThisVersion As String

    Public Property ExpireDate() As Date
        Get
            Return dExpireDate
        End Get

        Set(ByVal Value As Date)
            dExpireDate = Value
        End Set
    End Property
    Public Property IsFirst() As Boolean
        Get
            Return pIsFirst
        End Get

        Set(ByVal Value As Boolean)
            pIsFirst = Value
        End Set
    End Property
    Public Property IsDemo() As Boolean
        Get
            Return pIsDemo
        End Get

        Set(ByVal Value As Boolean)
            pIsDemo = Value
        End Set
    End Property
    Public Property IsExpired() As Boolean
        Get
            Return pIsExpired
        End Get

        Set(ByVal Value As Boolean)
            pIsExpired = Value
        End Set
    End Property
    Public Property CurrentVersion() As String
        Get
            Return pCurrentVersion
        End Get

        Set(ByVal Value As String)
            pCurrentVersion = Value
        End Set
    End Property
    Public Property ThisVersion() As String
        Get
            Return pThisVersion
        End Get

        Set(ByVal Value As String)
            pThisVersion = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads the registration value from MCI setup 1; an empty value means a first run. Otherwise
    ''' the decoded text must start with Demo followed by an expiry date, or with Customer.
    ''' </summary>
    Public Sub CheckVersion()
        Dim sReg As String = ""
        Dim sCore As New CalvaLia.csMCI

        sCore.SetupID = 1

        sCore.SelectMCI()

        If FixNull(sCore.Reg) = "" Then
            IsFirst = True
        Else
            IsFirst = False
            Try
                'decode and check
                sReg = decode(sCore.Reg.ToString)
                'determine version first.
                If sReg.Substring(0, 4) = "Demo" Then
                    'demo version, check expiration date.
                    IsDemo = True
                    ' Everything after the four-character Demo prefix is parsed as a date. Because
                    ' the test below is <=, the copy counts as expired on the expiry day itself.
                    ExpireDate = CType(sReg.Substring(4, Len(sReg) - 4), DateTime)

                    'check current date against expiration date.
                    If ExpireDate <= Date.Today Then
                        IsExpired = True
                    End If
                ElseIf sReg.Substring(0, 8) = "Customer" Then
                    IsDemo = False
                Else
                    'tampered with
                    IsDemo = True
                    ' Reached only for text of eight or more characters with neither prefix.
                    ' Shorter text with neither prefix makes Substring throw and lands in the
                    ' Catch instead.
                    IsExpired = True
                    IsFirst = False
                End If
            Catch
                ' A value that does not decode, or a demo without a date, was tampered with too.
                IsDemo = True
                IsExpired = True
            End Try
        End If
        sCore = Nothing
    End Sub

    ''' <summary>
    ''' Builds the value that CheckVersion decodes. It is Demo plus sDate moved 30 days ahead when
    ''' IsFirst or IsDemo is set, otherwise Customer plus sDate. Both flags hold whatever the last
    ''' CheckVersion call or assignment left, and the dates go through the current culture in both
    ''' directions.
    ''' </summary>
    Public Function CreateRegNumber(ByVal sDate As String) As String
        Dim sReturn As String = ""
        Dim dDate As Date

        dDate = CType(sDate, Date)

        If IsFirst Or IsDemo Then
            'determine if first time
            'add 30 days to current date.
            dDate = DateAdd(DateInterval.Day, 30, dDate)
            sReturn = encode("Demo" & dDate.ToString)

        Else
            sReturn = encode("Customer" & dDate.ToString)

        End If
        Return sReturn
    End Function
End Module
