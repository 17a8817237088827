''' <summary>
''' Spells a whole number in words for the amount-in-words lines (MdiMainFrm). English style groups
''' by thousand, million and billion; Asian style by thousand, lakh and crore, e.g. 150000 gives
''' "One Hundred Fifty Thousand" and "One Lakh Fifty Thousand".
''' </summary>
Public Class Converter

    Public Enum ConvertStyle
        English
        Asian
    End Enum

    Private ReadOnly Number As Long
    Private ReadOnly Style As ConvertStyle

    Private Shared ReadOnly Ones() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
        "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
    Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

    Public Sub New(ByVal Number As Long, ByVal Style As ConvertStyle)
        Me.Number = Number
        Me.Style = Style
    End Sub

    Public Function Convert() As String
        If Number = 0 Then Return Ones(0)
        If Number < 0 Then Return "Minus " & Words(-Number)
        Return Words(Number)
    End Function

    Private Function Words(ByVal n As Long) As String
        Dim Parts As New List(Of String)
        Dim Groups As Long() = If(Style = ConvertStyle.Asian, New Long() {10000000, 100000, 1000}, New Long() {1000000000, 1000000, 1000})
        Dim Names As String() = If(Style = ConvertStyle.Asian, New String() {"Crore", "Lakh", "Thousand"}, New String() {"Billion", "Million", "Thousand"})
        For i As Integer = 0 To Groups.Length - 1
            If n >= Groups(i) Then
                Parts.Add(Words(n \ Groups(i)) & " " & Names(i))
                n = n Mod Groups(i)
            End If
        Next
        If n >= 100 Then
            Parts.Add(Ones(CInt(n \ 100)) & " Hundred")
            n = n Mod 100
        End If
        If n >= 20 Then
            Parts.Add(Tens(CInt(n \ 10)) & If(n Mod 10 > 0, " " & Ones(CInt(n Mod 10)), ""))
        ElseIf n > 0 Then
            Parts.Add(Ones(CInt(n)))
        End If
        Return String.Join(" ", Parts)
    End Function
End Class
