' Stand-in for the PackageIO library, which no package registry serves: a Reader and a Writer of
' 32-bit integers at a position in an existing file, in either byte order. Not the real library.
Imports System.IO

Namespace PackageIO

    Public Enum Endian
        Little
        Big
    End Enum

    ''' <summary>
    ''' The file and the byte order that Reader and Writer share. The file is opened so that a Reader
    ''' or Writer left open does not stop the next one on the same file.
    ''' </summary>
    Public MustInherit Class FileIO
        Protected ReadOnly Stream As FileStream
        Private ReadOnly Order As Endian

        Protected Sub New(ByVal Filepath As String, ByVal Order As Endian, ByVal Position As Long, ByVal Access As FileAccess)
            Stream = New FileStream(Filepath, FileMode.Open, Access, FileShare.ReadWrite)
            Me.Order = Order
            Stream.Position = Position
        End Sub

        Public Property Position As Long
            Get
                Return Stream.Position
            End Get
            Set(ByVal value As Long)
                Stream.Position = value
            End Set
        End Property

        ''' <summary>Turns four bytes between this machine's order and the file's.</summary>
        Protected Sub Arrange(ByVal Bytes As Byte())
            If (Order = Endian.Big) = BitConverter.IsLittleEndian Then Array.Reverse(Bytes)
        End Sub

        Public Sub Close()
            Stream.Close()
        End Sub
    End Class

    Public Class Reader
        Inherits FileIO

        Public Sub New(ByVal Filepath As String, ByVal Order As Endian, ByVal Position As Long)
            MyBase.New(Filepath, Order, Position, FileAccess.Read)
        End Sub

        Public Function ReadInt32() As Integer
            Dim Bytes(3) As Byte
            If Stream.Read(Bytes, 0, 4) < 4 Then Throw New EndOfStreamException()
            Arrange(Bytes)
            Return BitConverter.ToInt32(Bytes, 0)
        End Function
    End Class

    ''' <summary>Writes in place: nothing is truncated, and bytes not written stay as they are.</summary>
    Public Class Writer
        Inherits FileIO

        Public Sub New(ByVal Filepath As String, ByVal Order As Endian, ByVal Position As Long)
            MyBase.New(Filepath, Order, Position, FileAccess.Write)
        End Sub

        ''' <summary>Each value reaches the file at once, so nothing is left in a buffer if the Writer is never closed.</summary>
        Public Sub WriteInt32(ByVal Value As Integer)
            Dim Bytes As Byte() = BitConverter.GetBytes(Value)
            Arrange(Bytes)
            Stream.Write(Bytes, 0, 4)
            Stream.Flush()
        End Sub
    End Class
End Namespace
