Option Strict On
Option Explicit On

Module Module1

    ''' <summary>
    ''' Fields hold the text exactly as passed in; the result form lowercases it when reading.
    ''' </summary>
    Public Structure BearInfo
        Public Color As String
        Public Size As String
        Public Age As String
    End Structure

    ''' <summary>
    ''' One shared record for the whole program; each Set call overwrites its member, and members
    ''' read back as Nothing until set.
    ''' </summary>
    Dim TheBear As BearInfo

    Public Sub SetColor(ByVal strColorType As String)
        'save the passed in value in the structure's member
        TheBear.Color = strColorType
    End Sub

    Public Function GetColor() As String
        'return value of Color member of record called TheBear
        Return TheBear.Color
    End Function

    Public Sub SetSize(ByVal strSizeType As String)
        'save the passed in value in the structure's member
        TheBear.Size = strSizeType
    End Sub

    Public Function GetSize() As String
        'return value of Size member of record called TheBear
        Return TheBear.Size
    End Function

    Public Sub SetAge(ByVal strAgeType As String)
        'save the passed in value in the structure's member
        TheBear.Age = strAgeType
    End Sub

    Public Function GetAge() As String
        'return value of Age member of record called TheBear
        Return TheBear.Age
    End Function

End Module
