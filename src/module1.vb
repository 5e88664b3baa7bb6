' Keeps program-wide state for 38 command buttons on the main_Renamed form, plus two small
' utilities: a one-or-two-per-character string width and a platform check. Each button has a slot
' from 1 to 38 in three parallel arrays. newButtonClick holds the current marks, and
' clearButtonClickArray moves them into oldButtonClick and clears them. setOldButtonColor or
' setNewButtonColor copies one set, with its RGB color, into buttonClick and buttonColor_* before
' setButtonColor paints. Unmarked buttons keep their color, so resetButtonColor, which whitens all
' 38, is what removes earlier highlights.
Option Strict Off
Option Explicit On

Module Module1

    ''' <summary>
    ''' Holds the marks that setButtonColor currently displays. Declared with upper bound 38, it has
    ''' 39 elements, and slot 0 is never read or written by this module. Only whether a value is
    ''' above zero matters, so a count and a flag behave the same.
    ''' </summary>
    Public buttonClick(38) As Integer
    ''' <summary>
    ''' Holds the previous set of marks. In this module only clearButtonClickArray fills it, and
    ''' setOldButtonColor copies it into buttonClick.
    ''' </summary>
    Public oldButtonClick(38) As Integer
    ''' <summary>
    ''' Holds the current set of marks. clearButtonClickArray moves them to oldButtonClick and
    ''' resets every slot from 1 to 38 to 0, and setNewButtonColor displays them.
    ''' </summary>
    Public newButtonClick(38) As Integer

    Public endButtonClickFlag As Boolean = False
    Public moveDanraku As Short
    Public moveKansuuji As Short
    Public moveRomaji As Short
    Public moveKana As Short
    Public moveDelSpace As Short
    Public moveUpperLower As Short
    Public moveAddNumber As Short
    Public moveDelNulLine As Short
    Public moveDupLine As Short
    Public moveInsLine As Short
    Public moveSort As Short
    Public moveSplit As Short
    Public moveTAB As Short
    Public moveUniqueDelimit As Short
    Public moveZenHanSpace As Short
    Public moveZenkakuHankaku As Short
    Public moveSelectLine As Short
    Public moveDelString As Short
    Public moveInsString As Short
    Public moveReplaceString As Short
    Public moveMergeLine As Short
    Public moveDelLine As Short
    Public moveEqualLineLength As Short
    Public moveDupString As Short
    Public moveIndent As Short
    Public moveSelectChr As Short
    Public moveQKanji As Short
    Public moveInsChr As Short
    Public moveDelChr As Short
    Public moveRuby As Short
    Public moveMultiReplace As Short
    Public moveDelKakko As Short
    Public moveWakukakoi As Short
    Public loadMode As Short
    Public mainWidth As Integer
    Public lastButton As Integer
    ''' <summary>
    ''' The defaults of 0, 0, 523 and 436 stay in effect until other code assigns these fields.
    ''' </summary>
    Public meTop As Integer = 0
    Public meLeft As Integer = 0
    Public meWidth As Integer = 523
    Public meHeight As Integer = 436
    ''' <summary>
    ''' This is the working color that setButtonColor reads; setOldButtonColor and setNewButtonColor
    ''' load it right before painting. Each component must lie between 0 and 255, or Color.FromArgb
    ''' throws ArgumentException.
    ''' </summary>
    Public buttonColor_R As Integer
    Public buttonColor_G As Integer
    Public buttonColor_B As Integer
    ''' <summary>
    ''' The suffixed-0 values 165, 248 and 177 are not read in this module. setOldButtonColor reads
    ''' oldButtonColor_R, _G and _B below, which start at 0, so old-set buttons paint as opaque
    ''' black unless those fields are assigned first.
    ''' </summary>
    Public oldButtonColor_R0 As Integer = 165
    Public oldButtonColor_G0 As Integer = 248
    Public oldButtonColor_B0 As Integer = 177
    Public oldButtonColor_R As Integer
    Public oldButtonColor_G As Integer
    Public oldButtonColor_B As Integer
    ''' <summary>
    ''' The new set follows the same pattern: 176, 176 and 255 here are not read in this module.
    ''' setNewButtonColor and ChangeButtonColor use newButtonColor_R, _G and _B instead.
    ''' </summary>
    Public newButtonColor_R0 As Integer = 176
    Public newButtonColor_G0 As Integer = 176
    Public newButtonColor_B0 As Integer = 255
    Public newButtonColor_R As Integer
    Public newButtonColor_G As Integer
    Public newButtonColor_B As Integer
    Public titleText As String
    Public notStartRead As Boolean

    ''' <summary>
    ''' Sums a width in which each character counts 1 or 2. Half-width katakana count 1, characters
    ''' at or above "①" count 2, characters whose Asc code is 0 to 255 count 1, and the rest count
    ''' 2. An empty string, or Nothing (Len returns 0), yields 0. With binary comparison, "Aｱ漢"
    ''' gives 1 + 1 + 2 = 4.
    ''' </summary>
    Public Function fCountStringBytes(ByVal str As String) As Integer
        Dim zChar As String
        Dim tmpCount As Integer = 0
        ' Mid is 1-based, so i runs from 1 to the length and takes one character per pass.
        For i As Integer = 1 To Len(str)
            zChar = Mid(str, i, 1)
            ' This half-width range lies above "①" in code order, so it must be tested first;
            ' otherwise half-width katakana would fall into the next branch and count 2. The
            ' comparisons follow the project's Option Compare setting.
            If zChar >= "｡" And zChar <= "ﾟ" Then
                tmpCount = tmpCount + 1
            ElseIf zChar >= "①" Then
                tmpCount = tmpCount + 2
            ElseIf Asc(zChar) >= 0 And Asc(zChar) <= 255 Then
                tmpCount = tmpCount + 1
            Else
                tmpCount = tmpCount + 2
            End If
        Next i
        fCountStringBytes = tmpCount
    End Function

    ''' <summary>
    ''' Returns True only when Environment.OSVersion reports PlatformID.Win32Windows, the Windows
    ''' 95/98/Me family. NT-based Windows, Win32s and every other platform return False.
    ''' </summary>
    Public Function isOldOs() As Boolean
        Dim osInfo As OperatingSystem = Environment.OSVersion
        Select Case osInfo.Platform
            Case PlatformID.Win32Windows
                isOldOs = True
            Case PlatformID.Win32NT
                isOldOs = False
            Case PlatformID.Win32S
                isOldOs = False
            Case Else
                isOldOs = False
        End Select
    End Function

    ''' <summary>
    ''' Copies each newButtonClick slot from 1 to 38 into oldButtonClick and then zeroes it. Within
    ''' each slot the copy must come before the clear, or oldButtonClick would receive only zeros.
    ''' Neither buttonClick nor any button color changes here, so the display stays as it was until
    ''' a repaint.
    ''' </summary>
    Sub clearButtonClickArray()
        For i As Integer = 1 To 38
            oldButtonClick(i) = newButtonClick(i)
            newButtonClick(i) = 0
        Next i
    End Sub

    ''' <summary>
    ''' Copies oldButtonClick into buttonClick and loads the old color, because setButtonColor reads
    ''' both. Buttons not marked in the old set keep their current color, so calling
    ''' resetButtonColor first shows the old set on its own.
    ''' </summary>
    Sub setOldButtonColor()
        For i As Integer = 1 To 38
            buttonClick(i) = oldButtonClick(i)
        Next i
        ' These assignments must come before setButtonColor, since it paints with buttonColor_R,
        ' _G and _B rather than with the old-color fields.
        buttonColor_R = oldButtonColor_R
        buttonColor_G = oldButtonColor_G
        buttonColor_B = oldButtonColor_B
        setButtonColor()
    End Sub

    ''' <summary>
    ''' Works like setOldButtonColor but for the current set: buttonClick takes newButtonClick, and
    ''' the paint color comes from newButtonColor_R, _G and _B. For example, with newButtonClick(27)
    ''' = 1 and every other slot 0, only cmdSort changes color.
    ''' </summary>
    Sub setNewButtonColor()
        For i As Integer = 1 To 38
            buttonClick(i) = newButtonClick(i)
        Next i
        buttonColor_R = newButtonColor_R
        buttonColor_G = newButtonColor_G
        buttonColor_B = newButtonColor_B
        setButtonColor()
    End Sub

    ''' <summary>
    ''' Sets all 38 buttons in the slot mapping to white. This is the only way this module removes a
    ''' highlight, since setButtonColor and ChangeButtonColor never repaint unmarked buttons. The
    ''' button list matches setButtonColor's, so a button added to the mapping needs a line here as
    ''' well.
    ''' </summary>
    Sub resetButtonColor()
        main_Renamed.cmdKana.BackColor = System.Drawing.Color.White
        main_Renamed.cmdUpperLower.BackColor = System.Drawing.Color.White
        main_Renamed.cmdZenkakuHankaku.BackColor = System.Drawing.Color.White
        main_Renamed.cmdZenHanSpace.BackColor = System.Drawing.Color.White
        main_Renamed.cmdQKanji.BackColor = System.Drawing.Color.White
        main_Renamed.cmdRomaji.BackColor = System.Drawing.Color.White
        main_Renamed.cmdKansuuji.BackColor = System.Drawing.Color.White
        main_Renamed.cmdTABConvert.BackColor = System.Drawing.Color.White
        main_Renamed.cmdAddNumber.BackColor = System.Drawing.Color.White
        main_Renamed.cmdRuby.BackColor = System.Drawing.Color.White
        main_Renamed.cmdCountLine.BackColor = System.Drawing.Color.White
        main_Renamed.cmdInsChr.BackColor = System.Drawing.Color.White
        main_Renamed.cmdDelChr.BackColor = System.Drawing.Color.White
        main_Renamed.cmdInsertLine.BackColor = System.Drawing.Color.White
        main_Renamed.cmdDelLine.BackColor = System.Drawing.Color.White
        main_Renamed.cmdDupLine.BackColor = System.Drawing.Color.White
        main_Renamed.cmdDupString.BackColor = System.Drawing.Color.White
        main_Renamed.cmdDelKakko.BackColor = System.Drawing.Color.White
        main_Renamed.cmdGyoujunHanten.BackColor = System.Drawing.Color.White
        main_Renamed.cmdReverse.BackColor = System.Drawing.Color.White
        main_Renamed.cmdNECgaiji.BackColor = System.Drawing.Color.White
        main_Renamed.cmdHTML.BackColor = System.Drawing.Color.White
        main_Renamed.cmdSplitLine.BackColor = System.Drawing.Color.White
        main_Renamed.cmdJoinLine.BackColor = System.Drawing.Color.White
        main_Renamed.cmdSelectLine.BackColor = System.Drawing.Color.White
        main_Renamed.cmdMergeLine.BackColor = System.Drawing.Color.White
        main_Renamed.cmdSort.BackColor = System.Drawing.Color.White
        main_Renamed.cmdUnique.BackColor = System.Drawing.Color.White
        main_Renamed.cmdSelectChr.BackColor = System.Drawing.Color.White
        main_Renamed.cmdWakukakoi.BackColor = System.Drawing.Color.White
        main_Renamed.cmdReplaceString.BackColor = System.Drawing.Color.White
        main_Renamed.cmdMultiReplace.BackColor = System.Drawing.Color.White
        main_Renamed.cmdInsString.BackColor = System.Drawing.Color.White
        main_Renamed.cmdDelString.BackColor = System.Drawing.Color.White
        main_Renamed.cmdRemoveSpace.BackColor = System.Drawing.Color.White
        main_Renamed.cmdDelNulLine.BackColor = System.Drawing.Color.White
        main_Renamed.cmdEqualLineLength.BackColor = System.Drawing.Color.White
        main_Renamed.cmdIndent.BackColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' Paints each button whose buttonClick slot is above zero with the opaque color from
    ''' buttonColor_R, _G and _B. A slot holding zero or a negative value leaves its button as it
    ''' was. The slot numbers fix the mapping, from 1 for cmdKana to 38 for cmdIndent, and
    ''' ChangeButtonColor uses the same numbers.
    ''' </summary>
    Sub setButtonColor()
        If buttonClick(1) > 0 Then main_Renamed.cmdKana.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(2) > 0 Then main_Renamed.cmdUpperLower.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(3) > 0 Then main_Renamed.cmdZenkakuHankaku.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(4) > 0 Then main_Renamed.cmdZenHanSpace.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(5) > 0 Then main_Renamed.cmdQKanji.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(6) > 0 Then main_Renamed.cmdRomaji.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(7) > 0 Then main_Renamed.cmdKansuuji.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(8) > 0 Then main_Renamed.cmdTABConvert.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(9) > 0 Then main_Renamed.cmdAddNumber.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(10) > 0 Then main_Renamed.cmdRuby.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(11) > 0 Then main_Renamed.cmdCountLine.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(12) > 0 Then main_Renamed.cmdInsChr.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(13) > 0 Then main_Renamed.cmdDelChr.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(14) > 0 Then main_Renamed.cmdInsertLine.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(15) > 0 Then main_Renamed.cmdDelLine.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(16) > 0 Then main_Renamed.cmdDupLine.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(17) > 0 Then main_Renamed.cmdDupString.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(18) > 0 Then main_Renamed.cmdDelKakko.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(19) > 0 Then main_Renamed.cmdGyoujunHanten.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(20) > 0 Then main_Renamed.cmdReverse.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(21) > 0 Then main_Renamed.cmdNECgaiji.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(22) > 0 Then main_Renamed.cmdHTML.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(23) > 0 Then main_Renamed.cmdSplitLine.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(24) > 0 Then main_Renamed.cmdJoinLine.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(25) > 0 Then main_Renamed.cmdSelectLine.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(26) > 0 Then main_Renamed.cmdMergeLine.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(27) > 0 Then main_Renamed.cmdSort.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(28) > 0 Then main_Renamed.cmdUnique.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(29) > 0 Then main_Renamed.cmdSelectChr.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(30) > 0 Then main_Renamed.cmdWakukakoi.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(31) > 0 Then main_Renamed.cmdReplaceString.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(32) > 0 Then main_Renamed.cmdMultiReplace.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(33) > 0 Then main_Renamed.cmdInsString.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(34) > 0 Then main_Renamed.cmdDelString.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(35) > 0 Then main_Renamed.cmdRemoveSpace.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(36) > 0 Then main_Renamed.cmdDelNulLine.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(37) > 0 Then main_Renamed.cmdEqualLineLength.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
        If buttonClick(38) > 0 Then main_Renamed.cmdIndent.BackColor = System.Drawing.Color.FromArgb(255, buttonColor_R, buttonColor_G, buttonColor_B)
    End Sub

    ''' <summary>
    ''' Paints one button at once, chosen by the same 1 to 38 numbering as setButtonColor. It reads
    ''' newButtonColor_R, _G and _B directly instead of buttonColor_*. It records no mark in
    ''' newButtonClick and leaves buttonClick alone, and a num outside 1 to 38 matches no Case and
    ''' changes nothing. For example, ChangeButtonColor(38) recolors only cmdIndent.
    ''' </summary>
    Sub ChangeButtonColor(ByVal num As Integer)
        Select Case num
            Case 1
                main_Renamed.cmdKana.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 2
                main_Renamed.cmdUpperLower.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 3
                main_Renamed.cmdZenkakuHankaku.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 4
                main_Renamed.cmdZenHanSpace.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 5
                main_Renamed.cmdQKanji.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 6
                main_Renamed.cmdRomaji.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 7
                main_Renamed.cmdKansuuji.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 8
                main_Renamed.cmdTABConvert.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 9
                main_Renamed.cmdAddNumber.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 10
                main_Renamed.cmdRuby.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 11
                main_Renamed.cmdCountLine.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 12
                main_Renamed.cmdInsChr.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 13
                main_Renamed.cmdDelChr.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 14
                main_Renamed.cmdInsertLine.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 15
                main_Renamed.cmdDelLine.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 16
                main_Renamed.cmdDupLine.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 17
                main_Renamed.cmdDupString.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 18
                main_Renamed.cmdDelKakko.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 19
                main_Renamed.cmdGyoujunHanten.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 20
                main_Renamed.cmdReverse.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 21
                main_Renamed.cmdNECgaiji.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 22
                main_Renamed.cmdHTML.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 23
                main_Renamed.cmdSplitLine.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 24
                main_Renamed.cmdJoinLine.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 25
                main_Renamed.cmdSelectLine.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 26
                main_Renamed.cmdMergeLine.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 27
                main_Renamed.cmdSort.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 28
                main_Renamed.cmdUnique.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 29
                main_Renamed.cmdSelectChr.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 30
                main_Renamed.cmdWakukakoi.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 31
                main_Renamed.cmdReplaceString.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 32
                main_Renamed.cmdMultiReplace.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 33
                main_Renamed.cmdInsString.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 34
                main_Renamed.cmdDelString.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 35
                main_Renamed.cmdRemoveSpace.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 36
                main_Renamed.cmdDelNulLine.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 37
                main_Renamed.cmdEqualLineLength.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
            Case 38
                main_Renamed.cmdIndent.BackColor = System.Drawing.Color.FromArgb(255, newButtonColor_R, newButtonColor_G, newButtonColor_B)
        End Select
    End Sub
End Module
