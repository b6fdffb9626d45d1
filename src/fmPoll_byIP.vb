' Expands the tbInclude and tbExclude boxes, each holding one IPv4 address or "start-end" range
' per line, into single dotted addresses. It returns the included ones that are absent from the
' exclude list, in include order. Addresses become numbers through the overlaid IP_Parts layout,
' so a range is walked by adding 1, then turned back into text. An unparsable or reversed line
' shows a warning and yields Nothing, as does an empty result.
Imports System.IO
Imports System.Runtime.InteropServices
Public Class fmPoll_byIP

    Public Overrides Function GetPCList() As String()

        Return IPList(tbInclude.Text, tbExclude.Text)

    End Function


    <StructLayout(LayoutKind.Explicit)> _
    Private Structure IP_Parts
        <FieldOffset(0)> _
        Public address As Long          ' 0 - 3
        <FieldOffset(0)> _
        Public Right As Byte            ' 0
        <FieldOffset(1)> _
        Public middleRight As Byte      ' 1
        <FieldOffset(2)> _
        Public middleLeft As Byte       ' 2
        <FieldOffset(3)> _
        Public Left As Byte             ' 3


    End Structure

    Private Function IPList(ByVal IP_Include As String, ByVal IP_Exclude As String) As String()

        Dim SingularPC As Boolean
        Dim arrInclude(10) As String
        Dim arrExclude(10) As String
        Dim Contents(10) As String
        Dim CollectIP As Long
        Dim Range() As String
        Dim i As Integer
        Dim counter As Integer
        Dim sr As StringReader
        Dim line As String

        Const KEY = "-"

        '"192.168.1.105-192.168.1.234"
        ' first pull out the include list and iterate through all the addresses to be used 

        sr = New StringReader(IP_Include)
        ' counter is the 1-based line number used in the warnings; i is the next free slot in
        ' arrInclude.
        counter = 1
        i = 0
        line = sr.ReadLine()
        While Not line Is Nothing

            ' A line with more than one "-" matches neither branch below and is skipped silently;
            ' a blank line becomes one empty part and fails parsing.
            Range = Split(line, KEY)            ' find the '-'
            If UBound(Range) = 1 Then         ' There is something on either side of the '-'
                CollectIP = IPStrToLong(Range(0).Trim)
                Dim onemore As Long = IPStrToLong(Range(1).Trim)
                If (CollectIP = 0) Or (onemore = 0) Then
                    MsgBox("Error parsing IP include address at line " & counter, MsgBoxStyle.Exclamation, "Warning")
                    Return Nothing
                End If
                If onemore < CollectIP Then
                    MsgBox("IP include address out of range at line " & counter, MsgBoxStyle.Exclamation, "Warning")
                    Return Nothing
                End If

                Do While CollectIP <= onemore
                    arrInclude(i) = IPLongToStr(CollectIP)
                    i += 1
                    ' Arrays grow ten slots at a time once the next index would pass the end.
                    If i > UBound(arrInclude) Then ReDim Preserve arrInclude(UBound(arrInclude) + 10)
                    CollectIP += 1
                Loop

            End If
            If UBound(Range) = 0 Then         ' we just have one
                CollectIP = IPStrToLong(Range(0).Trim)
                If CollectIP = 0 Then
                    MsgBox("Error parsing IP include address at line " & counter, MsgBoxStyle.Exclamation, "Warning")
                    Return Nothing
                End If
                arrInclude(i) = IPLongToStr(CollectIP)
                i += 1
                If i > UBound(arrInclude) Then ReDim Preserve arrInclude(UBound(arrInclude) + 10)
            End If

            counter += 1                    ' go to next line
            line = sr.ReadLine()
        End While

        ' With no lines, i is 0 and this makes a zero-length array rather than failing.
        ReDim Preserve arrInclude((i - 1))         ' strip out unused elements

        ' now exclude the excluded list
        sr = New StringReader(IP_Exclude)
        counter = 1
        ' Exclude lines go through the same parsing and checks, so a bad exclude line also returns
        ' Nothing.
        i = 0
        line = sr.ReadLine()
        While Not line Is Nothing

            Range = Split(line, KEY)            ' find the '-'
            If UBound(Range) = 1 Then         ' There is something on either side of the '-'

                CollectIP = IPStrToLong(Range(0).Trim)
                Dim onemore As Long = IPStrToLong(Range(1).Trim)
                If (CollectIP = 0) Or (onemore = 0) Then
                    MsgBox("Error parsing IP exclude address at line " & counter, MsgBoxStyle.Exclamation, "Warning")
                    Return Nothing
                End If
                If onemore < CollectIP Then
                    MsgBox("IP exclude address out of range at line " & counter, MsgBoxStyle.Exclamation, "Warning")
                    Return Nothing
                End If

                Do While CollectIP <= onemore
                    arrExclude(i) = IPLongToStr(CollectIP)
                    i += 1
                    If i > UBound(arrExclude) Then ReDim Preserve arrExclude(UBound(arrExclude) + 10)
                    CollectIP += 1
                Loop

            End If
            If UBound(Range) = 0 Then         ' we just have one
                CollectIP = IPStrToLong(Range(0).Trim)
                If CollectIP = 0 Then
                    MsgBox("Error parsing IP exclude address at line " & counter, MsgBoxStyle.Exclamation, "Warning")
                    Return Nothing
                End If
                arrExclude(i) = IPLongToStr(CollectIP)
                i += 1
                If i > UBound(arrExclude) Then ReDim Preserve arrExclude(UBound(arrExclude) + 10)
            End If

            counter += 1                    ' go to next line
            line = sr.ReadLine()
        End While

        ' An empty exclude box leaves arrExclude empty, so nothing is removed.
        ReDim Preserve arrExclude(i - 1)         ' strip out unused elements

        i = 0
        ' Both lists hold text rebuilt by IPLongToStr, so an address written with extra spaces
        ' still compares equal; duplicates in the include list are all kept.
        For counter = 0 To UBound(arrInclude)   ' now process the two lists
            SingularPC = False
            For j As Integer = 0 To UBound(arrExclude)
                If arrInclude(counter) = arrExclude(j) Then
                    SingularPC = True           ' if we get a match mark it 
                    Exit For
                End If

            Next

            If SingularPC = False Then
                Contents(i) = arrInclude(counter)
                i += 1
                If i > UBound(Contents) Then ReDim Preserve Contents(UBound(Contents) + 10)
            End If

        Next
        ' Nothing, not an empty array, when every address is excluded or none were given.
        If i = 0 Then Return Nothing            ' nothing left after exclude

        ReDim Preserve Contents(i - 1)

        Return Contents

    End Function

    Private Shared Function IPStrToLong(ByVal IPstr As String) As Long

        Dim IParts() As String
        Dim ip As System.Net.IPAddress = System.Net.IPAddress.None

        If Not System.Net.IPAddress.TryParse(IPstr, ip) Then Return 0

        ' Splitting the re-formatted address rather than the input means only text with four
        ' dot-separated parts is converted; anything else returns 0.
        IParts = ip.ToString.Split(".".ToCharArray)
        If IParts.Length <> 4 Then Return 0

        ' A fresh structure starts zeroed, so the Long's upper four bytes stay 0 and the result is
        ' never negative.
        Dim Parts As New IP_Parts()
        With Parts
            .Right = CByte(IParts(3))
            .middleRight = CByte(IParts(2))
            .middleLeft = CByte(IParts(1))
            .Left = CByte(IParts(0))
            Return .address

        End With


    End Function


    Private Shared Function IPLongToStr(ByVal IPlong As Long) As String

        Dim IP_Parsed As New IP_Parts
        ' Reverses IPStrToLong: the four low bytes are read back as octets, most significant
        ' first, so 3232235881 becomes 192.168.1.105.
        IP_Parsed.address = IPlong

        Return IP_Parsed.Left & "." & IP_Parsed.middleLeft & "." & _
               IP_Parsed.middleRight & "." & IP_Parsed.Right

    End Function

End Class
