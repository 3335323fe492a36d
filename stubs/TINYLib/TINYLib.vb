' Stand-in for the dongle's ActiveX interop (TINYLib and AxTINYLib), which needs Windows, COM and
' the dongle itself. The dongle is a hardware licence key and its server a licence server, so this
' stand-in passes no check, whatever is typed or set: every search and key check leaves code 1
' (lock not found), every network start code 5 (network init), and no query is answered. It opens
' no connection. Behind the checks it only keeps in memory the values that a dongle would hold.

Namespace TINYLib
    Public Enum EnumTPlusData
        TPLUS_LOCKNAME
        TPLUS_SERIALNO
        TPLUS_KEY_COMMENT
        TPLUS_KEY_USERPERM
        TPLUS_KEY_TIME
        TPLUS_KEY_CREDIT
        TPLUS_KEY_EXPIRY
        TPLUS_KEY_VERSION
    End Enum
End Namespace

Namespace AxTINYLib
    Friend Module ErrorCodes
        Public Const LockNotFound As Integer = 1
        Public Const NetworkInitError As Integer = 5
    End Module

    Public Class AxTiny
        Inherits Control

        Private errorCode As Integer = LockNotFound
        Private WithEvents autoCheck As New System.Windows.Forms.Timer()
        Private WithEvents autoCheckHID As New System.Windows.Forms.Timer()

        Public Event TinyDisconnect As EventHandler
        Public Event TinyHIDDidconnect As EventHandler

        Public ReadOnly Property TinyErrCode As Integer
            Get
                Return errorCode
            End Get
        End Property

        Public WriteOnly Property Initialize As Boolean
            Set(value As Boolean)
                errorCode = LockNotFound
            End Set
        End Property

        Public WriteOnly Property ShowTinyInfo As Boolean
            Set(value As Boolean)
                errorCode = LockNotFound
            End Set
        End Property

        Public WriteOnly Property NetWorkINIT As Boolean
            Set(value As Boolean)
                errorCode = NetworkInitError
            End Set
        End Property

        Public Property UserPassWord As String = ""
        Public Property ServerIP As String = ""
        Public Property SerialNumber As String = ""
        Public Property SpecialID As String = ""
        Public Property DataPartition As String = ""
        Public Property NTUserMax As Integer
        Public Property NTUser As Integer
        Public Property OnLineUsers As Integer
        Public Property Timer As Integer
        Public Property Counter As Integer

        Public Sub FirstTinyHID(userKey As String)
            errorCode = LockNotFound
        End Sub

        Public Sub NextTinyHID()
            errorCode = LockNotFound
        End Sub

        Public Function GetSerialNumberHID() As String
            Return SerialNumber
        End Function

        Public Function GetSpecialIDHID() As String
            Return SpecialID
        End Function

        Public Function GetDataPartitionHID(start As Integer, length As Integer) As String
            Return DataPartition.Substring(start, Math.Min(length, DataPartition.Length - start))
        End Function

        Public Sub SetDataPartitionHID(data As String)
            DataPartition = data
        End Sub

        Public Function GetMAXNTHID() As Integer
            Return NTUserMax
        End Function

        Public Function GetUserNTHID() As Integer
            Return NTUser
        End Function

        Public Function GetTimerHID() As Integer
            Return Timer
        End Function

        Public Sub SetTimerHID(value As Integer)
            Timer = value
        End Sub

        Public Function GetCounterHID() As Integer
            Return Counter
        End Function

        Public Sub SetCounterHID(value As Integer)
            Counter = value
        End Sub

        ''' <summary>
        ''' On, the check runs on a timer; its first tick finds no dongle, stops and raises
        ''' TinyDisconnect once.
        ''' </summary>
        Public WriteOnly Property AutoCheckingTiny As Boolean
            Set(value As Boolean)
                autoCheck.Enabled = value
            End Set
        End Property

        Public Sub SetAutoCheckingTinyHID(value As Boolean)
            autoCheckHID.Enabled = value
        End Sub

        Private Sub autoCheck_Tick(sender As Object, e As EventArgs) Handles autoCheck.Tick
            autoCheck.Stop()
            RaiseEvent TinyDisconnect(Me, EventArgs.Empty)
        End Sub

        Private Sub autoCheckHID_Tick(sender As Object, e As EventArgs) Handles autoCheckHID.Tick
            autoCheckHID.Stop()
            RaiseEvent TinyHIDDidconnect(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class AxTinyPlusCtrl
        Inherits Control

        Private errorCode As Integer = LockNotFound
        Private ReadOnly fields As New Dictionary(Of TINYLib.EnumTPlusData, Object)

        Public Sub FindFirstTPlus(userKey As String, safeKey1 As String, safeKey2 As String)
            errorCode = LockNotFound
        End Sub

        Public Sub FindNextTPlus()
            errorCode = LockNotFound
        End Sub

        Public Sub FindNetTPlus(serverAddress As String, userKey As String)
            errorCode = NetworkInitError
        End Sub

        Public Function GetTPlusErrorCode() As Integer
            Return errorCode
        End Function

        Public Function GetTPlusData(field As TINYLib.EnumTPlusData) As Object
            If fields.ContainsKey(field) Then Return fields(field)
            Return ""
        End Function

        Public Sub SetTPlusData(field As TINYLib.EnumTPlusData, value As Object)
            fields(field) = value
        End Sub

        ''' <summary>No dongle answers the challenge.</summary>
        Public Function GetTPlusQuery(challenge As String) As String
            Return ""
        End Function
    End Class
End Namespace
