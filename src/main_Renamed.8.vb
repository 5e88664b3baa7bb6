' Runs when the character-select button is clicked and rebuilds the working text one character at
' a time, decorating only the characters picked by the classes ticked on frmSelectChr. The text
' comes from txtEdit when editEnable is 1 and from clipBoardText otherwise. Three checks first
' make sure the choices can produce output; if one fails, a message is shown, the buttons are
' restored and nothing is rewritten. For each character a decorated form is built from the
' replace, prefix and suffix settings. The ticked classes and optPositive then decide whether the
' decorated form or the original goes into a StringBuilder. The finished string goes to
' RewriteText, and the counter, last-button record and colour for button 29 are updated.
Option Strict Off
Option Explicit On
Partial Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdSelectChr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectChr.Click
		
		' DoEvents lets the title change paint before the long loop holds the UI thread. The
		' dialog is hidden, so its settings are only read from here on.
		Me.Text = titleText & " <処理中>"
		System.Windows.Forms.Application.DoEvents()
		frmSelectChr.Hide()
		' Buttons stay disabled until RecoverAllButton runs. Each validation exit below calls it
		' before Exit Sub so the form is not left locked.
		DisableAllButton()
		
		Dim A As String
		Dim B As String
		Dim i As Integer
		Dim JIS As Integer
		
		Dim TempText As String
		Dim TempTextH As String
		Dim TempTextR As String
		Dim TempTextP As String
		Dim TempTextPost As String
		
		Dim Jouyou_1 As String
		Dim Jinmei As String
		Dim Grd1 As String
		Dim Grd2 As String
		Dim Grd3 As String
		Dim Grd4 As String
		Dim Grd5 As String
		Dim Grd6 As String
		Dim Others As String
		
		If editEnable = 1 Then TempText = txtEdit.Text Else TempText = clipBoardText
		
		' At least one character-class box must be ticked. Space options and the replace, prefix
		' and suffix boxes do not count here.
		If frmSelectChr.chkHanAll.CheckState = CheckState.Unchecked And frmSelectChr.chkHanNumber.CheckState = CheckState.Unchecked And frmSelectChr.chkHanUpper.CheckState = CheckState.Unchecked And frmSelectChr.chkHanLower.CheckState = CheckState.Unchecked And frmSelectChr.chkHanKana.CheckState = CheckState.Unchecked And frmSelectChr.chkZenAll.CheckState = CheckState.Unchecked And frmSelectChr.chkZenNumber.CheckState = CheckState.Unchecked And frmSelectChr.chkZenUpper.CheckState = CheckState.Unchecked And frmSelectChr.chkZenLower.CheckState = CheckState.Unchecked And frmSelectChr.chkZenHirakana.CheckState = CheckState.Unchecked And frmSelectChr.chkZenKatakana.CheckState = CheckState.Unchecked And frmSelectChr.chkKanji1.CheckState = CheckState.Unchecked And frmSelectChr.chkKanji2.CheckState = CheckState.Unchecked And frmSelectChr.chkJouyou.CheckState = CheckState.Unchecked And frmSelectChr.chkJinmei.CheckState = CheckState.Unchecked And frmSelectChr.chkGreek.CheckState = CheckState.Unchecked And frmSelectChr.chkRussian.CheckState = CheckState.Unchecked And frmSelectChr.chkSchool1.CheckState = CheckState.Unchecked And frmSelectChr.chkSchool2.CheckState = CheckState.Unchecked And frmSelectChr.chkSchool3.CheckState = CheckState.Unchecked And frmSelectChr.chkSchool4.CheckState = CheckState.Unchecked And frmSelectChr.chkSchool5.CheckState = CheckState.Unchecked And frmSelectChr.chkSchool6.CheckState = CheckState.Unchecked And frmSelectChr.chkOthers.CheckState = CheckState.Unchecked And frmSelectChr.chkSpecial.CheckState = CheckState.Unchecked Then
			
			MessageBox.Show("字種が指定されていません　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			RecoverAllButton()
			Exit Sub
			
		End If
		
		' Ticking Others with an empty list would match no character, so it is rejected rather
		' than silently doing nothing.
		If frmSelectChr.chkOthers.CheckState = CheckState.Checked And frmSelectChr.txtOthers.Text = "" Then
			
			MessageBox.Show("文字が指定されていません　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			RecoverAllButton()
			Exit Sub
			
		End If
		
		' With no action ticked, every character would come out unchanged, so the run is refused.
		If frmSelectChr.chkReplace.CheckState = CheckState.Unchecked And frmSelectChr.chkPre.CheckState = CheckState.Unchecked And frmSelectChr.chkPost.CheckState = CheckState.Unchecked Then
			
			MessageBox.Show("処理が指定されていません　　", "Clipfan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
			RecoverAllButton()
			Exit Sub
			
		End If
		
		
		'選択対象文字の定義
		
		Jouyou_1 = ""
		' Membership is tested with InStr, so only presence in the list matters. Order and any
		' repeats have no effect.
		Jouyou_1 = Jouyou_1 & "亜哀挨愛曖悪握圧扱宛嵐安案暗以衣位囲医依委威為畏胃尉異移萎偉椅彙意違維慰遺緯域育一壱逸茨芋引印因咽姻員院淫陰飲隠韻右宇羽雨唄鬱畝浦運雲永泳英映栄営詠影鋭衛易疫益液駅悦越謁閲円延沿炎怨宴媛援園煙猿遠鉛塩"
		Jouyou_1 = Jouyou_1 & "演縁艶汚王凹央応往押旺欧殴桜翁奥横岡屋億憶臆虞乙俺卸音恩温穏下化火加可仮何花佳価果河科苛架夏家荷華菓貨渦過嫁暇禍靴寡歌箇稼課蚊牙瓦我画芽賀雅餓介回灰会快戒改怪拐悔海界皆械絵開階塊楷解潰壊懐諧貝外劾害崖"
		Jouyou_1 = Jouyou_1 & "涯街慨蓋該概骸垣柿各角拡革格核殻郭覚較隔閣確獲嚇穫学岳楽額顎掛潟括活喝渇割葛滑褐轄且株釜鎌刈干刊甘汗缶完肝官冠巻看陥乾勘患貫寒喚堪換敢棺款間閑勧寛幹感漢慣管関歓監緩憾還館環簡観韓艦鑑丸含岸岩玩眼頑顔願"
		Jouyou_1 = Jouyou_1 & "企伎危机気岐希忌汽奇祈季紀軌既記起飢鬼帰基寄規亀喜幾揮期棋貴棄毀旗器畿輝機騎技宜偽欺義疑儀戯擬犠議菊吉喫詰却客脚逆虐九久及弓丘旧休吸朽臼求究泣急級糾宮救球給嗅窮牛去巨居拒拠挙虚許距魚御漁凶共叫狂京享供"
		Jouyou_1 = Jouyou_1 & "協況峡挟狭恐恭胸脅強教郷境橋矯鏡競響驚仰暁業凝曲局極玉巾斤均近金菌勤琴筋僅禁緊錦謹襟吟銀区句苦駆具惧愚空偶遇隅串屈掘窟熊繰君訓勲薫軍郡群兄刑形系径茎係型契計恵啓掲渓経蛍敬景軽傾携継詣慶憬稽憩警鶏芸迎鯨"
		Jouyou_1 = Jouyou_1 & "隙劇撃激桁欠穴血決結傑潔月犬件見券肩建研県倹兼剣拳軒健険圏堅検嫌献絹遣権憲賢謙鍵繭顕験懸元幻玄言弦限原現舷減源厳己戸古呼固股虎孤弧故枯個庫湖雇誇鼓錮顧五互午呉後娯悟碁語誤護口工公勾孔功巧広甲交光向后好"
		Jouyou_1 = Jouyou_1 & "江考行坑孝抗攻更効幸拘肯侯厚恒洪皇紅荒郊香候校耕航貢降高康控梗黄喉慌港硬絞項溝鉱構綱酵稿興衡鋼講購乞号合拷剛傲豪克告谷刻国黒穀酷獄骨駒込頃今困昆恨根婚混痕紺魂墾懇左佐沙査砂唆差詐鎖座挫才再災妻采砕宰栽"
		Jouyou_1 = Jouyou_1 & "彩採済祭斎細菜最裁債催塞歳載際埼在材剤財罪崎作削昨柵索策酢搾錯咲冊札刷刹拶殺察撮擦雑皿三山参桟蚕惨産傘散算酸賛残斬暫士子支止氏仕史司四市矢旨死糸至伺志私使刺始姉枝祉肢姿思指施師恣紙脂視紫詞歯嗣試詩資飼"
		Jouyou_1 = Jouyou_1 & "誌雌摯賜諮示字寺次耳自似児事侍治持時滋慈辞磁餌璽鹿式識軸七叱失室疾執湿嫉漆質実芝写社車舎者射捨赦斜煮遮謝邪蛇尺借酌釈爵若弱寂手主守朱取狩首殊珠酒腫種趣寿受呪授需儒樹収囚州舟秀周宗拾秋臭修袖終羞習週就衆"
		Jouyou_1 = Jouyou_1 & "集愁酬醜蹴襲十汁充住柔重従渋銃獣縦叔祝宿淑粛縮塾熟出述術俊春瞬旬巡盾准殉純循順準潤遵処初所書庶暑署緒諸女如助序叙徐除小升少召匠床抄肖尚招承昇松沼昭宵将消症祥称笑唱商渉章紹訟勝掌晶焼焦硝粧詔証象傷奨照詳"
		Jouyou_1 = Jouyou_1 & "彰障憧衝賞償礁鐘上丈冗条状乗城浄剰常情場畳蒸縄壌嬢錠譲醸色拭食植殖飾触嘱織職辱尻心申伸臣芯身辛侵信津神唇娠振浸真針深紳進森診寝慎新審震薪親人刃仁尽迅甚陣尋腎須図水吹垂炊帥粋衰推酔遂睡穂随髄枢崇数据杉裾"
		Jouyou_1 = Jouyou_1 & "寸瀬是井世正生成西声制姓征性青斉政星牲省凄逝清盛婿晴勢聖誠精製誓静請整醒税夕斥石赤昔析席脊隻惜戚責跡積績籍切折拙窃接設雪摂節説舌絶千川仙占先宣専泉浅洗染扇栓旋船戦煎羨腺詮践箋銭潜線遷選薦繊鮮全前善然禅"
		Jouyou_1 = Jouyou_1 & "漸膳繕狙阻祖租素措粗組疎訴塑遡礎双壮早争走奏相荘草送倉捜挿桑巣掃曹曽爽窓創喪痩葬装僧想層総遭槽踪操燥霜騒藻造像増憎蔵贈臓即束足促則息捉速側測俗族属賊続卒率存村孫尊損遜他多汰打妥唾堕惰駄太対体耐待怠胎退"
		Jouyou_1 = Jouyou_1 & "帯泰堆袋逮替貸隊滞態戴大代台第題滝宅択沢卓拓託濯諾濁但達脱奪棚誰丹旦担単炭胆探淡短嘆端綻誕鍛団男段断弾暖談壇地池知値恥致遅痴稚置緻竹畜逐蓄築秩窒茶着嫡中仲虫沖宙忠抽注昼柱衷酎鋳駐著貯丁弔庁兆町長挑帳張"
		Jouyou_1 = Jouyou_1 & "彫眺釣頂鳥朝貼超腸跳徴嘲潮澄調聴懲直勅捗沈珍朕陳賃鎮追椎墜通痛塚漬坪爪鶴低呈廷弟定底抵邸亭貞帝訂庭逓停偵堤提程艇締諦泥的笛摘滴適敵溺迭哲鉄徹撤天典店点展添転填田伝殿電斗吐妬徒途都渡塗賭土奴努度怒刀冬灯"
		Jouyou_1 = Jouyou_1 & "当投豆東到逃倒凍唐島桃討透党悼盗陶塔搭棟湯痘登答等筒統稲踏糖頭謄藤闘騰同洞胴動堂童道働銅導瞳峠匿特得督徳篤毒独読栃凸突届屯豚頓貪鈍曇丼那奈内梨謎鍋南軟難二尼弐匂肉虹日入乳尿任妊忍認寧熱年念捻粘燃悩納能"
		Jouyou_1 = Jouyou_1 & "脳農濃把波派破覇馬婆罵拝杯背肺俳配排敗廃輩売倍梅培陪媒買賠白伯拍泊迫剥舶博薄麦漠縛爆箱箸畑肌八鉢発髪伐抜罰閥反半氾犯帆汎伴判坂阪板版班畔般販斑飯搬煩頒範繁藩晩番蛮盤比皮妃否批彼披肥非卑飛疲秘被悲扉費碑"
		Jouyou_1 = Jouyou_1 & "罷避尾眉美備微鼻膝肘匹必泌筆姫百氷表俵票評漂標苗秒病描猫品浜貧賓頻敏瓶不夫父付布扶府怖阜附訃負赴浮婦符富普腐敷膚賦譜侮武部舞封風伏服副幅復福腹複覆払沸仏物粉紛雰噴墳憤奮分文聞丙平兵併並柄陛閉塀幣弊蔽餅"
		Jouyou_1 = Jouyou_1 & "米壁璧癖別蔑片辺返変偏遍編弁便勉歩保哺捕補舗母募墓慕暮簿方包芳邦奉宝抱放法泡胞俸倣峰砲崩訪報蜂豊飽褒縫亡乏忙坊妨忘防房肪某冒剖紡望傍帽棒貿貌暴膨謀頬北木朴牧睦僕墨撲没勃堀本奔翻凡盆麻摩磨魔毎妹枚昧埋幕"
		Jouyou_1 = Jouyou_1 & "膜枕又末抹万満慢漫未味魅岬密蜜脈妙民眠矛務無夢霧娘名命明迷冥盟銘鳴滅免面綿麺茂模毛妄盲耗猛網目黙門紋問冶夜野弥厄役約訳薬躍闇由油喩愉諭輸癒唯友有勇幽悠郵湧猶裕遊雄誘憂融優与予余誉預幼用羊妖洋要容庸揚揺"
		Jouyou_1 = Jouyou_1 & "葉陽溶腰様瘍踊窯養擁謡曜抑沃浴欲翌翼拉裸羅来雷頼絡落酪辣乱卵覧濫藍欄吏利里理痢裏履璃離陸立律慄略柳流留竜粒隆硫侶旅虜慮了両良料涼猟陵量僚領寮療瞭糧力緑林厘倫輪隣臨瑠涙累塁類令礼冷励戻例鈴零霊隷齢麗暦歴"
		Jouyou_1 = Jouyou_1 & "列劣烈裂恋連廉練錬呂炉賂路露老労弄郎朗浪廊楼漏籠六録麓論和話賄脇惑枠湾腕"
		
		' Some characters appear both here and in Jouyou_1. Each list is tested on its own, so
		' ticking either box matches them.
		Jinmei = ""
		Jinmei = Jinmei & "丑丞乃之也亘亥亦亨亮伊伍伎伶伽佑侃侑倖倭偲允冴冶凌凛凪凱勁匡卯叡只叶吾呂哉唄啄喬嘉圭尭奈奎媛嬉孟宏宥寅峻崚嵐嵩嵯嶺巌巳巴巽庄弘弥彗彦彪彬怜恕悌惇惟惣慧憧拳捷捺敦斐於旦旭旺昂昌昴晃晋晏晟晨智暉暢曙朋朔李"
		Jinmei = Jinmei & "杏杜柊柚柾栗栞桂桐梓梢梧梨椋椎椰椿楊楓楠榛槙槻樺橘檀欣欽毅毬汀汐汰沙洲洵洸浩淳渚渥湧滉漱澪熙熊燎燦燿爽爾猪玖玲琢琉琳瑚瑛瑞瑠瑶瑳璃甫皐皓眉眸睦瞭瞳矩碧碩磯祐禄禎秦稀稔稜穣竣笙笹紗紘紬絃絢綜綸綺綾緋翔翠"
		Jinmei = Jinmei & "耀耶聡肇胡胤脩舜艶芙芹苑茉茄茅茜莉莞菖菫萌萩葵蒔蒼蓉蓮蔦蕉蕗藍藤蘭虎虹蝶衿袈裟詢誼諄諒赳輔辰迪遥遼邑那郁酉醇采錦鎌阿隼雛霞靖鞠須頌颯馨駒駿魁鮎鯉鯛鳩鳳鴻鵬鶴鷹鹿麟麿黎黛亀"
		Jinmei = Jinmei & "串乎云些仔佃俣俄俐侶俺倶倦僅傭儲兎兜其冥冨凄凉凛凧凰函刹劉劫勃匂勾勿廿卜卿厨厩叉叢呑吻哨哩喧喰喋嘩嘗噂圃圓坐坦埼植堆埜堰堺堯堵塙塞壕壬夷奄套妖娃姪姥娩宋宛宕寓實寵尖尤屑岡峨峯崖嶋已巷巾帖幌幡庇庚庵廟廻"
		Jinmei = Jinmei & "弛徠忽恢恰惚悉惹惺憐戊或戚戟戴托按拶拭挨捉挺挽掬捲捻捧掠揃摺撒撰撞播撫擢孜斑斡斯昊昏昧晄晒晦曖曝曳曾魯杖杭杵枕杷枇栃柑柴柵柿柘柏桧桔桁栖椛梗梛梯桶梶梁椅棲椀楯楚楕楢榊榮榎槇槍槌樫樟樋樽橙檜檎櫂櫛歎此殆"
		Jinmei = Jinmei & "汝汎汲沌沓沫洛浬淀淋淵湘湊湛溢溜漕漣濡瀕灘灸灼烏焚煌煎煤楝燕燭爪斧牒牙牟牡牽犀狼玩珂珈珊珀琥琶琵瓜瓢瓦甥畏畠畢畿疋疏盃瞥砦砥砧硯碓碗磐祇祢禮禰禽禾秤稟稽穿窄窟窪窺竪竺竿笈笠筈筑箕箔箸篇篠箪簾籾粥粟糊紐"
		Jinmei = Jinmei & "絆綴縞徽繍纂纏羚羨而耽肋肘肴脇腔腎膏膳臆臥臼舷舵芥芯芭芦苔苺茨茸荻莫菅萄菩萠菱葛萱葺董萬葡葦蓋蓑蒐蒲蒙蔭蓬蔓蕎蕨蕃蕪蔽薗薙蕾藁薩蘇蜂蜜蝦螺蝉蟹袖袴裡裾裳襖訊訣註詣詮詫諏誰謂諺諦謎讃豹貌貰貼賑跨蹄蹟蹴輯"
		Jinmei = Jinmei & "輿轟辻迂迄辿迦這逞逗逢遁遡遜遙鄭酎醐醒醍釉釘釜釧鋒鋸錐錆錫鍋鍵鍬鎧閃閏閤闇阪陀阜隈隙雀雁雫鞄鞍鞘鞭韓頁頃頓頗餅饗馴馳駈驍櫓鰯鱒鱗鳶鴨鵜鷲鷺麒麓鼎瀧毘駕獅曽"
		
		'第1学年 学年別漢字配当表（80字）
		Grd1 = "一右雨円王音下火花貝学気九休玉金空月犬見五口校左三山子四糸字耳七車手十出女小上森人水正生青夕石赤千川先早草足村大男竹中虫町天田土二日入年白八百文木本名目立力林六"
		
		'第2学年 学年別漢字配当表（160字）
		Grd2 = "引羽雲園遠何科夏家歌画回会海絵外角楽活間丸岩顔汽記帰弓牛魚京強教近兄形計元言原戸古午後語工公広交光考行高黄合谷国黒今才細作算止市矢姉思紙寺自時室社弱首秋週春書少場色食心新親図数西声星晴切雪船線前組走多太体台地池知茶昼長鳥朝直通弟店点電刀冬当東答頭同道読内南肉馬売買麦半番父風分聞米歩母方北毎妹万明鳴毛門夜野友用曜来里理話"
		
		'第3学年 学年別漢字配当表（200字）
		Grd3 = "悪安暗医委意育員院飲運泳駅央横屋温化荷界開階寒感漢館岸起期客究急級宮球去橋業曲局銀区苦具君係軽血決研県庫湖向幸港号根祭皿仕死使始指歯詩次事持式実写者主守取酒受州拾終習集住重宿所暑助昭消商章勝乗植申身神真深進世整昔全相送想息速族他打対待代第題炭短談着注柱丁帳調追定庭笛鉄転都度投豆島湯登等動童農波配倍箱畑発反坂板皮悲美鼻筆氷表秒病品負部服福物平返勉放味命面問役薬由油有遊予羊洋葉陽様落流旅両緑礼列練路和"
		
		'第4学年 学年別漢字配当表（200字）
		Grd4 = "愛案以衣位囲胃印英栄塩億加果貨課芽改械害街各覚完官管関観願希季紀喜旗器機議求泣救給挙漁共協鏡競極訓軍郡径型景芸欠結建健験固功好候航康告差菜最材昨札刷殺察参産散残士氏史司試児治辞失借種周祝順初松笑唱焼象照賞臣信成省清静席積折節説浅戦選然争倉巣束側続卒孫帯隊達単置仲貯兆腸低底停的典伝徒努灯堂働特得毒熱念敗梅博飯飛費必票標不夫付府副粉兵別辺変便包法望牧末満未脈民無約勇要養浴利陸良料量輪類令冷例歴連老労録"
		
		'第5学年 学年別漢字配当表（185字）
		Grd5 = "圧移因永営衛易益液演応往桜恩可仮価河過賀快解格確額刊幹慣眼基寄規技義逆久旧居許境均禁句群経潔件券険検限現減故個護効厚耕鉱構興講混査再災妻採際在財罪雑酸賛支志枝師資飼示似識質舎謝授修述術準序招承証条状常情織職制性政勢精製税責績接設舌絶銭祖素総造像増則測属率損退貸態団断築張提程適敵統銅導徳独任燃能破犯判版比肥非備俵評貧布婦富武復複仏編弁保墓報豊防貿暴務夢迷綿輸余預容略留領"
		
		'第6学年 学年別漢字配当表（181字）
		Grd6 = "異遺域宇映延沿我灰拡革閣割株干巻看簡危机揮貴疑吸供胸郷勤筋系敬警劇激穴絹権憲源厳己呼誤后孝皇紅降鋼刻穀骨困砂座済裁策冊蚕至私姿視詞誌磁射捨尺若樹収宗就衆従縦縮熟純処署諸除将傷障城蒸針仁垂推寸盛聖誠宣専泉洗染善奏窓創装層操蔵臓存尊宅担探誕段暖値宙忠著庁頂潮賃痛展討党糖届難乳認納脳派拝背肺俳班晩否批秘腹奮並陛閉片補暮宝訪亡忘棒枚幕密盟模訳郵優幼欲翌乱卵覧裏律臨朗論"
		
		'その他追加なら追加文字列
		Others = frmSelectChr.txtOthers.Text
		
		
		' Every loop pass appends exactly one piece, so output order follows input order.
		Dim BiA As New System.Text.StringBuilder
		
		
		' Mid takes one UTF-16 unit, so a surrogate pair is joined into one character before it is
		' tested and decorated. Empty text skips the loop and writes back an empty string.
		For i = 1 To Len(TempText)
			
			A = Mid(TempText, i, 1)
			If Char.IsHighSurrogate(A, 0) AndAlso i < Len(TempText) AndAlso Char.IsLowSurrogate(TempText, i) Then
				A = Mid(TempText, i, 2)
				i = i + 1
			End If
			' Decoration is applied in a fixed order: replace, then prefix, then suffix. For
			' example, with "あ", replacement "X", prefix "[" and suffix "]", the result is "[X]".
			TempTextH = A
			
			If frmSelectChr.chkReplace.CheckState = CheckState.Checked Then
				
				TempTextR = frmSelectChr.txtReplace.Text
				If frmSelectChr.chkReplaceMetacharacter.CheckState = CheckState.Checked Then
					
					' "\\" is parked on a placeholder before "\n" and "\t" are expanded, so a
					' literal backslash survives. For example, typing \\n gives the two characters
					' \n, not a line break. The settings are re-read and re-expanded on every
					' character.
					TempTextR = Replace(TempTextR, "\\", "≡‡≡")
					TempTextR = Replace(TempTextR, "\n", vbCrLf)
					TempTextR = Replace(TempTextR, "\t", vbTab)
					TempTextR = Replace(TempTextR, "≡‡≡", "\")
					
				End If
				
				' Replacement drops the character itself, so a prefix or suffix wraps the
				' replacement, not the original.
				TempTextH = TempTextR
				
			End If
			
			If frmSelectChr.chkPre.CheckState = CheckState.Checked Then
				
				TempTextP = frmSelectChr.txtPre.Text
				If frmSelectChr.chkPreMetacharacter.CheckState = CheckState.Checked Then
					
					TempTextP = Replace(TempTextP, "\\", "≡‡≡")
					TempTextP = Replace(TempTextP, "\n", vbCrLf)
					TempTextP = Replace(TempTextP, "\t", vbTab)
					TempTextP = Replace(TempTextP, "≡‡≡", "\")
					
				End If
				
				' Without a replacement, TempTextH is still the character here, so the prefix
				' wraps the original.
				TempTextH = TempTextP & TempTextH
				
			End If
			
			If frmSelectChr.chkPost.CheckState = CheckState.Checked Then
				
				TempTextPost = frmSelectChr.txtPost.Text
				If frmSelectChr.chkPostMetacharacter.CheckState = CheckState.Checked Then
					
					TempTextPost = Replace(TempTextPost, "\\", "≡‡≡")
					TempTextPost = Replace(TempTextPost, "\n", vbCrLf)
					TempTextPost = Replace(TempTextPost, "\t", vbTab)
					TempTextPost = Replace(TempTextPost, "≡‡≡", "\")
					
				End If
				
				TempTextH = TempTextH & TempTextPost
				
			End If
			
			' In positive mode, B starts as the original and a class match switches it to the
			' decorated form. Otherwise the two are swapped, so B starts decorated and a match
			' restores the original. For example, with Hiragana ticked, negative mode and prefix
			' "*", the text "aあ" becomes "*aあ".
			If frmSelectChr.optPositive.Checked = True Then
				B = A
			Else
				B = TempTextH
				TempTextH = A
			End If
			
			'改行・タブ・スペース判定
			If Asc(A) = 13 Or Asc(A) = 10 Or Asc(A) = 9 Or (A = " " And frmSelectChr.chkSpaceHan.CheckState = CheckState.Checked) Or (A = "　" And frmSelectChr.chkSpaceZen.CheckState = CheckState.Checked) Then
				
				' Carriage return, line feed and tab are always copied unchanged in either mode.
				' Half-width and full-width spaces are copied unchanged only when their own box is
				' ticked. These characters skip every class test.
				B = A
				
			Else
				
				' JIS is A's 1-based position in JISchr, or 0 when A is absent. The range tests
				' below compare positions, so what each range covers depends on the order of
				' JISchr.
				JIS = InStr(JISchr, A)
				
				' The class tests are independent and can only set B to TempTextH. Matching
				' several classes therefore has the same effect as matching one, and their order
				' does not matter.
				If frmSelectChr.chkHanAll.CheckState = CheckState.Checked Then
					
					' This test and the full-width-all test below split on the count from
					' Module1.fCountStringBytes: exactly 1 for half-width-all, 2 or more for
					' full-width-all.
					If Module1.fCountStringBytes(A) = 1 Then
						B = TempTextH
					End If
					
				End If
				
				If frmSelectChr.chkHanNumber.CheckState = CheckState.Checked Then
					
					If A >= "0" And A <= "9" Then
						B = TempTextH
					End If
					
				End If
				
				If frmSelectChr.chkHanUpper.CheckState = CheckState.Checked Then
					
					If A >= "A" And A <= "Z" Then
						B = TempTextH
					End If
					
				End If
				
				If frmSelectChr.chkHanLower.CheckState = CheckState.Checked Then
					
					If A >= "a" And A <= "z" Then
						B = TempTextH
					End If
					
				End If
				
				If frmSelectChr.chkHanKana.CheckState = CheckState.Checked Then
					
					If A >= "ｦ" And A <= "ﾟ" Then
						B = TempTextH
					End If
					
				End If
				
				If frmSelectChr.chkZenAll.CheckState = CheckState.Checked Then
					
					If Module1.fCountStringBytes(A) >= 2 Then
						B = TempTextH
					End If
					
				End If
				
				If frmSelectChr.chkZenNumber.CheckState = CheckState.Checked Then
					
					If A >= "０" And A <= "９" Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkZenUpper.CheckState = CheckState.Checked Then
					
					If A >= "Ａ" And A <= "Ｚ" Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkZenLower.CheckState = CheckState.Checked Then
					
					If A >= "ａ" And A <= "ｚ" Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkZenHirakana.CheckState = CheckState.Checked Then
					
					If A >= "ぁ" And A <= "ん" Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkZenKatakana.CheckState = CheckState.Checked Then
					
					If A >= "ァ" And A <= "ヶ" Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkKanji1.CheckState = CheckState.Checked Then
					
					' The bounds are the positions of 亜 and 腕 in JISchr, recomputed for every
					' character. Any character stored between them matches.
					If JIS >= InStr(JISchr, "亜") And JIS <= InStr(JISchr, "腕") Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkKanji2.CheckState = CheckState.Checked Then
					
					' Same position-range test as above, running from 弌 to 熙 in JISchr.
					If JIS >= InStr(JISchr, "弌") And JIS <= InStr(JISchr, "熙") Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkJouyou.CheckState = CheckState.Checked Then
					
					' InStr(…) <> 0 means A occurs somewhere in the list. A joined surrogate pair
					' is searched as a two-unit string.
					If InStr(Jouyou_1, A) <> 0 Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkJinmei.CheckState = CheckState.Checked Then
					
					If InStr(Jinmei, A) <> 0 Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkGreek.CheckState = CheckState.Checked Then
					
					' The bounds are Greek capital alpha and small omega. They look like Latin
					' letters but are different characters.
					If JIS >= InStr(JISchr, "Α") And JIS <= InStr(JISchr, "ω") Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkRussian.CheckState = CheckState.Checked Then
					
					' The bounds are Cyrillic А and я. They also look like Latin letters and must
					' stay Cyrillic for the range to mean anything.
					If JIS >= InStr(JISchr, "А") And JIS <= InStr(JISchr, "я") Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkSchool1.CheckState = CheckState.Checked Then
					
					If InStr(Grd1, A) <> 0 Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkSchool2.CheckState = CheckState.Checked Then
					
					If InStr(Grd2, A) <> 0 Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkSchool3.CheckState = CheckState.Checked Then
					
					If InStr(Grd3, A) <> 0 Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkSchool4.CheckState = CheckState.Checked Then
					
					If InStr(Grd4, A) <> 0 Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkSchool5.CheckState = CheckState.Checked Then
					
					If InStr(Grd5, A) <> 0 Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkSchool6.CheckState = CheckState.Checked Then
					
					If InStr(Grd6, A) <> 0 Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkOthers.CheckState = CheckState.Checked Then
					
					' Others is the user's own list, so any character typed into txtOthers
					' matches, and repeats do not matter.
					If InStr(Others, A) <> 0 Then
						
						B = TempTextH
						
					End If
					
				End If
				
				If frmSelectChr.chkSpecial.CheckState = CheckState.Checked Then
					
					' The range runs by JISchr position from ─ to ⊿. Which characters fall inside
					' is set entirely by the layout of JISchr.
					If JIS >= InStr(JISchr, "─") And JIS <= InStr(JISchr, "⊿") Then
						
						B = TempTextH
						
					End If
					
				End If
				
			End If
			
			BiA.Append(B)
			
		Next 
		
		' The button-29 bookkeeping is reached only after a full run. The validation exits above
		' leave the counter, lastButton and the colour untouched.
		RewriteText((BiA.ToString))
		newButtonClick(29) = newButtonClick(29) + 1
		lastButton = 29
		ChangeButtonColor((29))
		
	End Sub
End Class
