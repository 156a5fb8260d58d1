' Stand-in for TINYLib, the Tiny hardware lock's library. The lock and its network server
' can't be had, so this always refuses: no lock is attached and no lock server answers.
Namespace TINYLib

    Public Class Tiny
        Private Const NoLock As Integer = 1
        Private Const NetworkError As Integer = 5

        Public Property UserPassWord As String
        Public Property ServerIP As String
        Public ReadOnly Property TinyErrCode As Integer
        Public ReadOnly Property DataPartition As String = ""

        Public WriteOnly Property Initialize As Boolean
            Set(value As Boolean)
                _TinyErrCode = NoLock
            End Set
        End Property

        Public WriteOnly Property ShowTinyInfo As Boolean
            Set(value As Boolean)
                _TinyErrCode = NoLock
            End Set
        End Property

        Public WriteOnly Property NetWorkINIT As Boolean
            Set(value As Boolean)
                _TinyErrCode = NetworkError
            End Set
        End Property
    End Class
End Namespace
