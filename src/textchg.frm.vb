' Swaps each character of the working text for the other member of its pair in a fixed kanji pair
' table, and separately strips spaces at the start, end or middle of each line. Both handlers take
' txtEdit or clipBoardText according to editEnable, build the output in a StringBuilder, pass it
' to RewriteText, and then update that button's counter, lastButton and colour.
Option Strict Off
Option Explicit On
Partial Friend Class main_Renamed


#Region "メニュー「テキスト変換」"


#Region "文字種統一"
	'全角ひらがな
	Private Sub cmdQKanji_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQKanji.Click

		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		frmQKanji.Hide()
		
		DisableAllButton()
		
		
		' The table is a run of consecutive two-character pairs, so an odd 1-based position holds
		' a pair's first character and the next even position holds its partner. Some characters,
		' such as 剣, occur in several pairs, and InStr returns only the first occurrence, so they
		' always map through their first pair.
		Const KANJI_LINE As String = "亜亞悪惡芦蘆鯵鰺圧壓囲圍為爲医醫壱壹稲稻飲飮隠隱欝鬱厩廐営營曳曵栄榮衛衞駅驛円圓煙烟艶艷塩鹽奥奧往徃応應欧歐殴毆鴬鶯穏穩仮假価價画畫会會回囘壊壞懐懷絵繪蛎蠣鈎鉤拡擴撹攪殻殼覚覺学學岳嶽楽樂竃竈勧勸巻卷" & "歓歡潅灌缶罐観觀諌諫関關陥陷巌巖顔顏帰歸気氣亀龜偽僞戯戲犠犧却刧却卻糾糺旧舊拠據挙擧峡峽挟挾狭狹尭堯暁曉区區駆驅勲勳群羣径徑恵惠憩憇携攜渓溪経經継繼茎莖蛍螢軽輕頚頸鶏鷄芸藝欠缺倹儉券劵剣劍剣劔剣劒剣剱" & "圏圈検檢権權献獻県縣険險顕顯験驗厳嚴効效広廣恒恆稿稾鉱砿鉱鑛砿礦号號国國済濟砕碎斎齋剤劑桜櫻冊册雑雜参參惨慘桟棧蚕蠶讃讚賛贊残殘糸絲歯齒事亊児兒辞辭湿濕実實蕊蘂写冩写寫釈釋寿壽収收集輯従從渋澁獣獸" & "縦縱粛肅処處叙敍叙敘奨奬将將焼燒称稱証證乗乘剰剩場塲壌壤嬢孃条條浄淨畳疊穣穰譲讓醸釀嘱囑触觸寝寢慎愼晋晉真眞尽盡靭靱図圖厨廚垂埀粋粹酔醉随隨髄髓数數枢樞声聲静靜斉齊摂攝窃竊専專戦戰戦戳浅淺潜潛潜濳線綫" & "繊纖賎賤践踐銭錢禅禪曽曾双雙壮壯捜搜挿插争爭窓窗総總聡聰荘莊装裝騒騷臓臟蔵藏属屬続續堕墮楕橢体體体躰対對帯帶滞滯台臺滝瀧択擇沢澤狸貍単單担擔胆膽団團弾彈断斷遅遲昼晝虫蟲鋳鑄猪豬庁廳庁廰聴聽腸膓鎮鎭壷壺" & "逓遞鉄鐵鉄鐡鉄銕転轉点點伝傳兎兔砺礪党黨梼檮棟楝涛濤灯燈当當踏蹈闘鬪独獨読讀届屆縄繩弐貳迩邇祢禰悩惱脳腦廃廢拝拜売賣蝿蠅麦麥函凾発發髪髮抜拔蛮蠻秘祕桧檜浜濱瓶甕払拂仏佛並竝箆篦変變辺邊辺邉弁辨弁辧弁辯" & "穂穗宝寶宝寳褒襃豊豐冒冐没沒翻飜槙槇侭儘万萬満滿黙默餅餠弥彌薬藥訳譯薮藪予豫余餘与與誉譽揺搖様樣耀燿謡謠踊踴遥遙来來乱亂覧覽竜龍両兩猟獵塁壘励勵礼禮霊靈齢齡恋戀連聯連聨炉爐労勞楼樓篭籠禄祿亘亙湾灣臈臘" & "苺莓虱蝨褝襌輌輛瑶瑤穐龝恥耻裏裡讐讎鎮鎭抬擡欲慾"
		
		Dim ch As String
		Dim ch1 As String
		Dim sPosition As Integer
		
		
		Dim EditText As String
		Dim EditLength As Integer
		Dim QKanjiCount As Integer
		If editEnable = 1 Then
			EditText = txtEdit.Text
		Else
			EditText = clipBoardText
		End If
		
		With New System.Text.StringBuilder
			EditLength = Len(EditText)
			For QKanjiCount = 1 To EditLength
				ch = Mid(EditText, QKanjiCount, 1)
				ch1 = ch
				
				' sPosition is the 1-based position of the first match, or 0 when the character is
				' not in the table.
				sPosition = InStr(KANJI_LINE, ch1, CompareMethod.Binary)
				
				If sPosition <> 0 Then
					'１か２
					If frmQKanji.optToNew.Checked = True Then
						' With optToNew, a character at an even position becomes the one before it
						' (position 2 becomes position 1), and characters at odd positions stay.
						' Otherwise, a character at an odd position becomes the one after it.
						If sPosition / 2 = Int(sPosition / 2) Then
							ch1 = Mid(KANJI_LINE, sPosition - 1, 1)
						End If
					Else
						If sPosition / 2 <> Int(sPosition / 2) Then
							ch1 = Mid(KANJI_LINE, sPosition + 1, 1)
						End If
					End If
				End If
				' Characters not in the table are appended unchanged.
				.Append(ch1)
			Next QKanjiCount
			Call RewriteText(.ToString)
		End With
		
		newButtonClick(5) = newButtonClick(5) + 1
		lastButton = 5
		ChangeButtonColor(5)
		
	End Sub

#End Region
#End Region


#Region "メニュー「ゴミとり」"

#Region "スペース削除"
	'全て
	Private Sub cmdRemoveSpace_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRemoveSpace.Click
		
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		
		Dim patternSpace As String
		' Half-width space, full-width space and tab are the only characters treated as blanks.
		patternSpace = " " & "　" & vbTab '半角全角空白Tab
		
		Dim totalNewLine As Short
		Dim PointerStart As Integer
		Dim FoundPosition As Integer
		Dim LineLength As Integer
		Dim point As Integer
		Dim i As Integer
		
		Dim partLine As String
		Dim head As String
		Dim tail As String
		
		frmDelSpace.Hide()
		
		DisableAllButton()
		
		Dim EditText As String
		If editEnable = 1 Then
			EditText = txtEdit.Text
		Else
			EditText = clipBoardText
		End If
		
		
		With New System.Text.StringBuilder
			
			' This is only a warning. Processing goes on, and with no option checked each line is
			' copied unchanged.
			If frmDelSpace.chkHeadSpace.CheckState = System.Windows.Forms.CheckState.Unchecked And frmDelSpace.chkTailSpace.CheckState = System.Windows.Forms.CheckState.Unchecked And frmDelSpace.chkMidSpace.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				MessageBox.Show("削除位置を指定してください　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			End If
			
			totalNewLine = 0
			PointerStart = 1
			FoundPosition = 1
			LineLength = Len(EditText)
			' Lines are split on CRLF. totalNewLine is set only when the last segment has no CRLF
			' after it, so the CRLF appended for that segment can be removed afterwards.
			Do While PointerStart <= LineLength
				FoundPosition = InStr(PointerStart, EditText, vbCrLf, CompareMethod.Binary)
				If FoundPosition <> 0 Then
					partLine = Mid(EditText, PointerStart, FoundPosition - PointerStart)
					PointerStart = FoundPosition + 2
				Else
					partLine = Mid(EditText, PointerStart)
					PointerStart = LineLength + 1
					totalNewLine = 1
				End If
				' i advances past leading blanks, and Mid drops them. A line of only blanks
				' becomes empty.
				If frmDelSpace.chkHeadSpace.CheckState = System.Windows.Forms.CheckState.Checked Then
					If Len(partLine) <> 0 Then
						i = 1
						Do While i <= Len(partLine)
							If InStr(patternSpace, Mid(partLine, i, 1), CompareMethod.Binary) <= 0 Then
								Exit Do
							End If
							i = i + 1
						Loop 
						partLine = Mid(partLine, i)
					End If
				End If
				' point walks back from the end over blanks, and Left keeps everything up to the
				' last non-blank character. point reaches 0 for an all-blank line.
				If frmDelSpace.chkTailSpace.CheckState = System.Windows.Forms.CheckState.Checked Then
					If Len(partLine) <> 0 Then
						point = Len(partLine)
						Do While point <> 0
							If InStr(patternSpace, Mid(partLine, point, 1), CompareMethod.Binary) <= 0 Then
								Exit Do
							End If
							point = point - 1
						Loop 
						partLine = Microsoft.VisualBasic.Left(partLine, point)
					End If
				End If
				If frmDelSpace.chkMidSpace.CheckState = System.Windows.Forms.CheckState.Checked Then
					If Len(partLine) <> 0 Then
						i = 1
						Do While i <= Len(partLine)
							If InStr(patternSpace, Mid(partLine, i, 1), CompareMethod.Binary) <= 0 Then
								Exit Do
							End If
							i = i + 1
						Loop 
						head = Microsoft.VisualBasic.Left(partLine, i - 1)
						point = Len(partLine)
						Do While point <> 0
							If InStr(patternSpace, Mid(partLine, point, 1), CompareMethod.Binary) <= 0 Then
								Exit Do
							End If
							point = point - 1
						Loop 
						tail = Microsoft.VisualBasic.Right(partLine, Len(partLine) - point)
						' On an all-blank line, head already holds the whole line and tail would
						' hold it again. Clearing tail keeps "   " at three spaces instead of six.
						If i > Len(partLine) Then tail = ""
						partLine = Replace(partLine, " ", "")
						partLine = Replace(partLine, "　", "")
						partLine = Replace(partLine, vbTab, "")
						partLine = head & partLine & tail
					End If
				End If
				.Append(partLine & vbCrLf)
			Loop 
			' Example: "a \r\nb" splits into "a " and "b". Because "b" has no CRLF after it, the
			' CRLF appended after it is removed. Input that ends with a CRLF keeps its final CRLF.
			If totalNewLine Then
				If .Length >= 2 Then
					.Remove(.Length - 2, 2)
				End If
			End If
			Call RewriteText(.ToString)
		End With
		
		' Slot 35 of newButtonClick counts uses of this button, which then becomes lastButton and
		' has its colour changed.
		newButtonClick(35) = newButtonClick(35) + 1
		lastButton = 35
		ChangeButtonColor(35)
		
	End Sub
#End Region
#End Region

End Class
