''' <summary>
''' Writes a whole number in English words, grouped the international way (Thousand, Million,
''' Billion…) or the Asian way (Thousand, Lakh, Crore), e.g. 1234567 gives "Twelve Lakh Thirty Four
''' Thousand Five Hundred Sixty Seven". Callers append the currency names and "Only".
''' </summary>
Public Class Converter

    Public Enum ConvertStyle
        English
        Asian
    End Enum

    Private ReadOnly number As Long
    Private ReadOnly style As ConvertStyle

    Private Shared ReadOnly ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
        "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
    Private Shared ReadOnly tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

    Public Sub New(number As Long, style As ConvertStyle)
        Me.number = number
        Me.style = style
    End Sub

    Public Function Convert() As String
        If number = 0 Then Return "Zero"
        Return Words(number)
    End Function

    Private Function Words(n As Long) As String
        If n < 0 Then Return "Minus " & Words(-n)
        If n < 20 Then Return ones(n)
        If n < 100 Then Return Join(tens(n \ 10), ones(n Mod 10))
        If n < 1000 Then Return Join(ones(n \ 100) & " Hundred", Words(n Mod 100))
        Dim sizes() As Long, names() As String
        If style = ConvertStyle.Asian Then
            sizes = {10000000, 100000, 1000}
            names = {"Crore", "Lakh", "Thousand"}
        Else
            sizes = {1000000000000000000, 1000000000000000, 1000000000000, 1000000000, 1000000, 1000}
            names = {"Quintillion", "Quadrillion", "Trillion", "Billion", "Million", "Thousand"}
        End If
        Dim i As Integer = 0
        Do While n < sizes(i)
            i += 1
        Loop
        Return Join(Words(n \ sizes(i)) & " " & names(i), Words(n Mod sizes(i)))
    End Function

    Private Shared Function Join(head As String, tail As String) As String
        If tail = "" Then Return head
        Return head & " " & tail
    End Function
End Class
