' Converts the editor text, or the stored clipboard text, in one of two ways and passes the result
' to RewriteText, then records a button index. Hankaku widens chosen half-width characters to
' full-width. Its first pass handles kana and can map them to hiragana. Its second pass handles
' the digits, letters, spaces and symbols chosen on frmZenkakuHankaku. cmdHTML_Click turns HTML
' into plain text through a chain of passes. The passes share one StringBuilder, and each one
' reads NowText, clears the builder and writes NowText back. Their order matters, because PRE line
' breaks must become BR markers before every CRLF is stripped.
Option Strict Off
Option Explicit On

Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Despite its name, converts to full-width with StrConv vbWide. It reads the editor text when
    ''' editEnable is 1 and clipBoardText otherwise.
    ''' </summary>
    Private Sub Hankaku()

        Dim Hir As String '-- 鬢ｱ謌取枚蟄舌・繝溘・
        Dim tmpChar As String '-- 菴懈･ｭ菴咲ｽｮ縺ｮ譁・ｭ励ョ繝ｼ繧ｿ
        Dim NextChar As String
        Dim Kana As Short '-- 菴懈･ｭ菴咲ｽｮ縺ｮ譁・ｭ励・蜑阪・譁・ｭ励′謐ｨ蝪・
        Dim V As String
        Dim AllBig As String
        ' Hir and AllBig are parallel: each hiragana in Hir sits at the same position as its
        ' katakana in AllBig, so InStr on AllBig gives the index to read from Hir. Both strings
        ' end with ー゛゜, so those characters map to themselves.
        Hir = "ぁあぃいぅうぇえぉおかがきぎくぐけげこごさざしじすずせぜそぞただちぢっつづてでとどなにぬねのはばぱひびぴふぶぷへべぺほぼぽまみむめもゃやゅゆょよらりるれろゎわゐゑをんー゛゜"
        AllBig = "ァアィイゥウェエォオカガキギクグケゲコゴサザシジスズセゼソゾタダチヂッツヅテデトドナニヌネノハバパヒビピフブプヘベペホボポマミムメモャヤュユョヨラリルレロヮワヰヱヲンー゛゜"

        Dim Hani As Integer '-- 菴懈･ｭ遽・峇
        Dim sHird As Integer
        Dim NowText As String
        Dim CharText As String

        Call DisableAllButton()

        If editEnable = 1 Then
            NowText = txtEdit.Text
        Else
            NowText = clipBoardText
        End If


        With (New System.Text.StringBuilder)

            ' V collects every character the second pass will widen. When no box is checked V
            ' stays empty, InStr never finds a match, and the second pass copies the text
            ' unchanged.
            V = ""
            If frmZenkakuHankaku.chkHankakuNumber.CheckState = CheckState.Checked Then
                V = V & "0123456789"
            End If
            If frmZenkakuHankaku.chkHankakuAlpha.CheckState = CheckState.Checked Then
                V = V & "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"
            End If
            If frmZenkakuHankaku.chkHankakuSpace.CheckState = CheckState.Checked Then
                V = V & " "
            End If
            If frmZenkakuHankaku.chkHankakuKigou.CheckState = CheckState.Checked Then
                V = V & frmZenkakuHankaku.txtHankakuKigou.Text
            End If

            If frmZenkakuHankaku.chkHankakuKana.CheckState = CheckState.Checked Then
                ' In the kana pass sHird moves on by one, or by two when a voiced mark is
                ' consumed, which is why this is a Do loop rather than a For loop.
                Hani = Len(NowText)
                sHird = 1
                Do While sHird <= Hani
                    tmpChar = Mid(NowText, sHird, 1)
                    If sHird <= Hani - 1 Then
                        NextChar = Mid(NowText, sHird + 1, 1)
                    Else
                        NextChar = ""
                    End If
                    sHird = sHird + 1
                    ' Only characters whose Asc code is between 166 and 223 take the kana path.
                    ' All others are copied unchanged, apart from the hyphen rule below.
                    If Asc(tmpChar) >= 166 And Asc(tmpChar) <= 223 Then '-- ASCII縺ｧ蜊願ｧ帝｡榊ｺ・
                        '-- 貍皮せ縺九←縺・°縺ｮ蛻､螳・
                        If NextChar = "ﾞ" Or NextChar = "ﾟ" Then
                            ' A following ﾞ or ﾟ is joined to the character and skipped, so
                            ' StrConv widens the pair together; for example ｶﾞ becomes ガ. At the
                            ' end of the text NextChar is empty and nothing is joined.
                            tmpChar = tmpChar & NextChar
                            sHird = sHird + 1
                        End If
                        tmpChar = StrConv(tmpChar, vbWide)
                        ' With the hiragana option, ヴ has no single-character match in Hir, so it
                        ' becomes う followed by the separate mark ゛.
                        If frmZenkakuHankaku.optToHirakana.Checked = True Then
                            If tmpChar = "ヴ" Then
                                tmpChar = "う゛"
                            Else
                                ' A one-character result takes the same position in Hir. A
                                ' two-character result, where widening did not merge the mark, is
                                ' mapped one character at a time, and the mark maps to itself.
                                If Len(tmpChar) = 1 Then
                                    tmpChar = Mid(Hir, InStr(AllBig, tmpChar), 1)
                                Else
                                    tmpChar = Mid(Hir, InStr(AllBig, Strings.Left(tmpChar, 1)), 1) & Mid(Hir, InStr(AllBig, Strings.Right(tmpChar, 1)), 1)
                                End If
                            End If
                        End If
                        .Append(tmpChar)
                        ' Kana records that the last output was kana, so that a hyphen right after
                        ' it can become a long-vowel mark.
                        Kana = 1
                    Else
                        '-- 蜊願ｧ貅・孑縺ｮ蜒阪ｒ謇ｱ縺・
                        If tmpChar = "-" And Kana = 1 And frmZenkakuHankaku.chkChouon.CheckState = CheckState.Checked Then
                            ' With chkChouon checked, a hyphen after kana becomes ー and Kana stays
                            ' 1, so ｶ-- turns into カーー. Any other non-kana character resets Kana
                            ' to 0.
                            tmpChar = "ー"
                            Kana = 1
                        Else
                            Kana = 0
                        End If
                        .Append(tmpChar)
                    End If
                Loop
                ' The kana result replaces NowText. The builder is then cleared because the same
                ' instance collects the second pass.
                NowText = .ToString()
            End If
            .Length = 0
            Hani = Len(NowText)
            For sHird = 1 To Hani
                CharText = Mid(NowText, sHird, 1)
                ' In the second pass each character found in V is widened. If widening leaves a
                ' backslash, it is replaced by the full-width ￥.
                If InStr(V, CharText) <> 0 Then ' 蜊願ｧ貅匁枚蟄励→蝣ｴ蜷医ヽ縺ｯ縲.縺ｧ縺ゅｋ
                    CharText = StrConv(CharText, vbWide)
                    If CharText = "\" Then ' 蜊願ｧ縲.繧貞・隗偵Ρ縺ｫ
                        CharText = "￥"
                    End If
                End If
                .Append(CharText)
            Next

            Call RewriteText(.ToString())

        End With
		' Increments the counter for button 3, records 3 as lastButton and passes 3 to
		' ChangeButtonColor.
		newButtonClick(3) = newButtonClick(3) + 1
		lastButton = 3
		ChangeButtonColor(3)
	End Sub
    ''' <summary>
    ''' Shows a processing marker in the title, and DoEvents lets the form repaint before the passes
    ''' run.
    ''' </summary>
    Private Sub cmdHTML_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHTML.Click

        Dim NowText As String
        Dim Ichi As Integer
        Dim startItem As Integer
        Dim EndItem As Integer
        Dim Hani As Integer '-- 菴懈･ｭ遽・峇
        Dim sHird As Integer
        Dim Flag As Short
        Dim SavePos As Integer
        Dim NodeName As String

        Me.Text = titleText & " <処理中>"
        Application.DoEvents()

        Dim BlockTag As String = "*DIV*/DIV*TITLE*/TITLE*CENTER*/CENTER*HR*UL*/UL*LI*OL*/OL*DL*/DL*DT*DD*MENU*/MENU*TABLE*/TABLE*TD*/TD*TD*/TD*TH*/TH*CAPTION*/CAPTION*"
        Dim NLTag As String = "*P*/P*H1*H2*H3*H4*H5*H6*/H1*/H2*/H3*/H4*/H5*/H6*BLOCKQUOTE*/BLOCKQUOTE*T-PB*"

        Call DisableAllButton()

        If editEnable = 1 Then
            NowText = txtEdit.Text
        Else
            NowText = clipBoardText
        End If


        With (New System.Text.StringBuilder)

            .Length = 0

            ' In the comment pass, Flag 0 copies text up to the next <!-- and Flag 1 skips to just
            ' past the following -->. An unterminated comment drops the rest of the text.
            Hani = 1
            Flag = 0

            EndItem = Len(NowText)

            sHird = 1
            Do While Hani <= EndItem

                If Flag = 0 Then
                    Ichi = InStr(sHird, NowText, "<!--")
                    If Ichi = 0 Then
                        .Append(Mid(NowText, sHird))
                        Exit Do
                    Else
                        .Append(Mid(NowText, sHird, Ichi - sHird))
                        Hani = Ichi
                        Flag = 1
                    End If
                Else
                    Ichi = InStr(Hani, NowText, "-->")
                    If Ichi = 0 Then
                        Exit Do
                    Else
                        sHird = Ichi + 3
                        Hani = sHird
                        Flag = 0
                    End If
                End If
            Loop

            NowText = .ToString()

            .Length = 0
            Hani = 1
            Flag = 0

            EndItem = Len(NowText)

            sHird = 1
            Do While Hani <= EndItem

                If Flag = 0 Then
                    ' The PRE pass matches case-insensitively through UCase. It drops the PRE tags
                    ' and keeps their content, turning each CRLF into <BR> and adding one <BR>
                    ' after the block. Those breaks then survive the CRLF removal below and come
                    ' back as CRLF in the tag pass.
                    Ichi = InStr(sHird, UCase(NowText), "<PRE>")
                    If Ichi = 0 Then
                        .Append(Mid(NowText, sHird))
                        Exit Do
                    Else
                        .Append(Mid(NowText, sHird, Ichi - sHird))
                        Hani = Ichi
                        SavePos = Ichi + 5
                        Flag = 1
                    End If
                Else
                    Ichi = InStr(Hani, UCase(NowText), "</PRE>")
                    If Ichi = 0 Then
                        ' Without a closing </PRE>, everything after <PRE> counts as content and
                        ' the loop ends.
                        NodeName = Mid(NowText, SavePos)
                        Hani = EndItem + 1
                    Else
                        sHird = Ichi + 6
                        Hani = sHird
                        NodeName = Mid(NowText, SavePos, Ichi - SavePos)
                    End If
                    ' 謾ｹ陦後・蠕後↓BR繧定ｿｽ蜉縺吶ｋ
                    .Append(Replace(NodeName, vbCrLf, "<BR>")) ' 謾ｹ陦・
                    .Append("<BR>")
                    Flag = 0
                End If
            Loop


            NowText = .ToString()

            '-----------------------------------------------
            ' STYLE繧ｿ繧ｰ蜑企勁・・谿矩俣縺ま繧翫〒・・
            '-----------------------------------------------

            .Length = 0
            Hani = 1
            Flag = 0

            EndItem = Len(NowText)

            sHird = 1
            Do While Hani <= EndItem

                If Flag = 0 Then
                    ' The STYLE pass removes everything from <STYLE through </STYLE>. The opening
                    ' match omits >, so tags with attributes are caught too. An unclosed block
                    ' drops the rest of the text.
                    Ichi = InStr(sHird, UCase(NowText), "<STYLE")
                    If Ichi = 0 Then
                        .Append(Mid(NowText, sHird))
                        Exit Do
                    Else
                        .Append(Mid(NowText, sHird, Ichi - sHird))
                        Hani = Ichi
                        Flag = 1
                    End If
                Else
                    Ichi = InStr(Hani, UCase(NowText), "</STYLE>")
                    If Ichi = 0 Then
                        Exit Do
                    Else
                        sHird = Ichi + 8
                        Hani = sHird
                        Flag = 0
                    End If
                End If
            Loop

            NowText = .ToString()

            '-----------------------------------------------
            ' SCRIPT繧ｿ繧ｰ蜑企勁・・谿矩俣縺ま繧翫〒・・
            '-----------------------------------------------

            .Length = 0
            Hani = 1
            Flag = 0

            EndItem = Len(NowText)

            sHird = 1
            Do While Hani <= EndItem

                If Flag = 0 Then
                    ' The SCRIPT pass works the same way and skips the 9 characters of </SCRIPT>.
                    Ichi = InStr(sHird, UCase(NowText), "<SCRIPT")
                    If Ichi = 0 Then
                        .Append(Mid(NowText, sHird))
                        Exit Do
                    Else
                        .Append(Mid(NowText, sHird, Ichi - sHird))
                        Hani = Ichi
                        Flag = 1
                    End If
                Else
                    Ichi = InStr(Hani, UCase(NowText), "</SCRIPT>")
                    If Ichi = 0 Then
                        Exit Do
                    Else
                        sHird = Ichi + 9
                        Hani = sHird
                        Flag = 0
                    End If
                End If
            Loop

            NowText = .ToString()

            ' 謾ｹ陦後さ繝ｼ繝牙炎髯､

            NowText = Replace(NowText, vbCrLf, "")

            ' 笘・TMLEncode蜃ｦ逅・

            .Length = 0
            ' Source line breaks were removed just above, so every CRLF from here on comes from a
            ' tag rule. The tag pass copies text between tags and replaces each tag according to
            ' its kind.
            EndItem = Len(NowText)

            Flag = 0
            Hani = 1
            sHird = 1

            Do While Hani <= EndItem

                If Flag = 0 Then

                    Ichi = InStr(Hani, NowText, "<")

                    If Ichi = 0 Then
                        .Append(Mid(NowText, sHird))
                        Exit Do
                    Else
                        Flag = 1
                        startItem = Ichi - 1
                        .Append(Mid(NowText, sHird, startItem - sHird + 1))
                        Hani = Ichi + 1
                    End If

                Else

                    Dim EncodedText As Integer
                    Dim TagName As String
                    Dim Doc As String

                    EncodedText = InStr(Hani, NowText, ">")

                    ' STARTTAG繧定｡ｨ縺吶ち繧ｰ螳壼ｽ｢蜃ｦ逅・

                    If EncodedText = 0 Then
                        ' A < with no closing > is kept as text together with the rest of the
                        ' input.
                        .Append(Mid(NowText, Ichi))
                        Exit Do
                    Else
                        Flag = 0
                        sHird = EncodedText + 1
                        ' Doc is the upper-cased tag body with leading spaces removed; for example
                        ' <td align=left> gives TD ALIGN=LEFT. TagName is its first word, or ****
                        ' when there is no space, which then matches no list.
                        Doc = LTrim(UCase(Mid(NowText, Ichi + 1, EncodedText - Ichi - 1)))
                        Hani = EncodedText + 1

                        ' 繧ｿ繧ｰ蜿門ｾ・

                        If InStr(Doc, " ") <> 0 Then
                            TagName = Strings.Left(Doc, InStr(Doc, " ") - 1)
                        Else
                            TagName = "****"
                        End If

                        ' 蜑肴ｱす繝・っ繝医↓""譁・ｭ・

                        Doc = "*" & Doc & "*"
                        ' The asterisks make InStr compare whole names: *TD ALIGN=LEFT* matches
                        ' nothing, but *TD* is found in BlockTag. Doc covers tags without
                        ' attributes and TagName covers those with them.
                        TagName = "*" & TagName & "*"

                        ' 讀懃ｴ｢逕ｨ繝・く繧ｹ繝井ｽ懈・

                        If Doc = "*BR*" Or TagName = "*BR*" Then
                            ' BR蜃ｦ逅・ｼ亥ｯｾ雎｡蜀・ｮｹ・咲炊莉・
                            .Append(vbCrLf)
                        ElseIf InStr(BlockTag, Doc) <> 0 Or InStr(BlockTag, TagName) <> 0 Then
                            ' 隕ｪ繧ｿ繧ｰ蜃ｦ逅・ｼ亥ｯｾ雎｡蜀・ｮｹ・也ｩｺ陦後ｒ謖ｿ蜈･縺吶ｋ・・
                            If .Length >= 2 Then
                                ' A block tag adds one CRLF unless the output already ends with
                                ' one. While the output holds fewer than two characters, nothing
                                ' is added.
                                If Not (.Chars(.Length - 2) = vbCr And .Chars(.Length - 1) = vbLf) Then
                                    .Append(vbCrLf)
                                End If
                            End If
                        ElseIf InStr(NLTag, Doc) <> 0 Or InStr(NLTag, TagName) <> 0 Then
                            ' 隕ｪ繧ｿ繧ｰ蜀・｀逷・ｸ譛蟆乗掠蜑企勁蜃ｦ逅・
                            If .Length >= 2 Then
                                ' An NLTag tag makes the output end with a blank line; for example
                                ' ab<P>c becomes ab, two CRLFs, then c. Tags in neither list are
                                ' dropped.
                                If Not (.Chars(.Length - 2) = vbCr And .Chars(.Length - 1) = vbLf) Then
                                    .Append(vbCrLf)
                                End If
                                If .Length >= 4 Then
                                    If Not (.Chars(.Length - 4) = vbCr And .Chars(.Length - 3) = vbLf And .Chars(.Length - 2) = vbCr And .Chars(.Length - 1) = vbLf) Then
                                        .Append(vbCrLf)
                                    End If
                                End If
                            End If
                        Else
                            ' 蠢懈・逅・
                        End If

                    End If
                End If

            Loop

            NowText = .ToString()

            ' Entities are decoded only after all tags are gone, so a decoded &lt; can no longer
            ' be read as the start of a tag.
            NowText = Replace(NowText, "&nbsp;", " ")
            NowText = Replace(NowText, "&lt;", "<")
            NowText = Replace(NowText, "&gt;", ">")
            NowText = Replace(NowText, "&quot;", """")
            ' "&amp;" is decoded last so that "&amp;lt;" comes out as "&lt;" and not "<".
            NowText = Replace(NowText, "&amp;", "&")

            Call RewriteText(NowText)

        End With
		' Increments the counter for button 22, records 22 as lastButton and passes 22 to
		' ChangeButtonColor.
		newButtonClick(22) = newButtonClick(22) + 1
		lastButton = 22
		ChangeButtonColor(22)
	End Sub

End Class
