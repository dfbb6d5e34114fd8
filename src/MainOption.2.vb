' Puts help text for the chosen tab into a message box and handles loading and closing of the
' options window. On load, it fills the HAMCAN table, shows guidance, switches to tab 14 and
' restores the window position from the environment-settings grid on DormeLio. Tab_Option_Selected
' runs from the tab control's Selected event and is also called directly from Option_Load. Three
' shared flags link this form to the rest of the program: KyouyuDT(0) is "1" while the window is
' in use, KyouyuDT(1) is a one-shot request to show wsjtx.log, and FormOnOff(13) marks the window
' as shown. Option_FormClosing clears KyouyuDT(0) and FormOnOff(13) and hides the form.
Partial Public Class MainOption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses one block of guidance text by tab index and writes it to Text_OptionMSG at the end.
    ''' The sender and e arguments are never read, which is what lets Option_Load call it with
    ''' Nothing for both. Only tab 11 can return before that final assignment.
    ''' </summary>
    Private Sub Tab_Option_Selected(sender As Object, e As TabControlEventArgs) Handles Tab_Option.Selected
        ' Marks the options window as active each time a tab is shown; Option_FormClosing resets
        ' this entry to an empty string.
        KyouyuDT(0) = "1"
        ' Starts empty, so an index with no matching case (for example -1 when no page is
        ' selected) blanks the message box instead of keeping the previous tab's text.
        Dim MSG As String = ""

        ' SelectedIndex is read rather than the TabPage in the event arguments, so the cases
        ' follow page order in Tab_Option; moving or inserting a page shifts which text each page
        ' receives.
        Select Case Tab_Option.SelectedIndex

            ' Tab 0's guidance covers the per-window X and Y position keys; Option_Load reads this
            ' window's own pair, OPTION_X and OPTION_Y, from the same settings grid.
            Case 0
                'メイン位置設定
                MSG = "★★★　各画面位置設定　★★★" & vbCrLf & vbCrLf & _
                      "※　位置設定時の注意事項" & vbCrLf & vbCrLf & _
                      "　　各ボタンを押す場合はそれそれの画面を表示している状態でクリックしてく" & vbCrLf & _
                      "　　ださい。" & vbCrLf & vbCrLf & _
                      "　　クリック時点の位置除法を次の環境設定の該当欄へ自動登録し起動時に設定" & vbCrLf & _
                      "　　位置へ表示します。" & vbCrLf & _
                      "　　MAIN_X、MAIN_Y、TELNET_X 、TELNET_Y、RTC_GAMEN、PRINT_X、PRINT_Y " & vbCrLf & _
                      "　　BUNSEKI_X、BUNSEKI_Y、KEY_X、KEY_Y  GLMAP_X、GLMAP_Y" & vbCrLf & vbCrLf & _
                      "　　位置情報が正しくなくて画面が表示されない場合は、開始画面での「位置初" & vbCrLf & _
                      "　　期化」により全ての画面を「0,0（メイン画面の左上）」に設定されます。" & vbCrLf & _
                      "　　環境設定の１１００１０１からの「・・＿Ｘ」「・・＿Ｙ」を直接編集も" & vbCrLf & _
                      "　　ＯＫです。" & vbCrLf

            ' Tab 1 is the only case that does more than set text: after MSG is built it also runs
            ' a button handler.
            Case 1
                'メイン機能
                MSG = "★★★　メイン画面メンテナンス　★★★" & vbCrLf & vbCrLf & _
                      "★　不正データ抽出（周波数、モード）" & vbCrLf & _
                      "　　次をチェックします。" & vbCrLf & _
                      "　　周波数が３桁以下" & vbCrLf & _
                      "　　周波数の中にスペースが有る場合" & vbCrLf & _
                      "　　周波数の中に「.」が無い場合" & vbCrLf & _
                      "　　次のモード以外の場合" & vbCrLf & _
                      "　　　CW、SS*、PS*、RT*、FM、RO*、JT*、OL*、AM、FAX" & vbCrLf & _
                      "　　※　次の未項目と類似しています。" & vbCrLf & vbCrLf & _
                      "★　過去に入力済の周波数をチェック　（ドットの無い周波数を補正）" & vbCrLf & _
                      "　　周波数にドットが無い場合は、各種の検索時に正しく表示されないのを補正" & vbCrLf & _
                      "　　します。" & vbCrLf & _
                      "　　１４と１４４が判定できません。１４．や１４４．の様に修正します。" & vbCrLf & vbCrLf & _
                      "★　不正プリフィックス、ＤＸＣＣ番号補正" & vbCrLf & _
                      "　　業務日誌登録済のデータのプリフィックス欄、ＤＸＣＣ番号欄を補正します。" & vbCrLf & _
                      "　　「ヌル（未記入）」、「－」、「？」、「ＤＸＣＣ番号が３桁以外」のもの" & vbCrLf & _
                      "　　を再度学習機能でチェックして補正します。" & vbCrLf & vbCrLf & _
                      "★　不要テキスト削除" & vbCrLf & _
                      "　　過去に使用していた不要となったテキストファイルや処理のための一時ファ" & vbCrLf & _
                      "　　イルとして作成しているファイルを削除します。" & vbCrLf & vbCrLf & _
                      "★　「不正データ」のピックアップ" & vbCrLf & _
                      "　　「日付、モード、周波数、プリフィックス、ＤＸＣＣ番号」の無いものを" & vbCrLf & _
                      "　　メイン画面に抽出します。" & vbCrLf & vbCrLf & _
                      "★　ＤＸＣＣ番号の整合性" & vbCrLf & _
                      "　　ＤＸＣＣ番号が数字以外のもの３桁以外のものをメイン画面のメッセージ欄" & vbCrLf & _
                      "　　及びＭＳＧ．ＴＸＴに抽出します。" & vbCrLf & _
                      "　　／ＭＭ等も同時に抽出されますが、これは無視してください。" & vbCrLf & vbCrLf & _
                      "★　不正なＧＬ番号削除" & vbCrLf & _
                      "　　４桁む、６桁、以外のものや「英字２文字＋数字+英字」などのパターンを" & vbCrLf & _
                      "　　チェックし不正なものを削除します。" & vbCrLf & vbCrLf & _
                      "★　不要ファイル削除" & vbCrLf & _
                      "　　「Ｃ：￥ＢＧＡＬＯ」内にある不要となったファイルを削除します。" & vbCrLf & _
                      "　　毎月の初回起動時にも自動で削除します。" & vbCrLf & vbCrLf & _
                      "★　メイン画面の各項目表示の幅を設定" & vbCrLf & _
                      "　　数値を０にするとその項目は非表示となります。" & vbCrLf & _
                      "　　（非表示となるのみでデータは削除されず、再度数値を入れるとその幅で" & vbCrLf & _
                      "　　　表示されます。）" & vbCrLf

                ' Calls the button's Click handler directly with Nothing for sender and e, so that
                ' handler must not rely on either argument. It runs every time tab 1 is selected,
                ' before the message box is updated at the end of this method.
                Call But_KanRead_Click(Nothing, Nothing)

            ' Tabs 2 through 10 only build MSG; nothing else on the form changes when they are
            ' selected.
            Case 2
                'コマンド on
                MSG = "★★★　コマンドの機能　★★★" & vbCrLf & vbCrLf & _
                      "★　ヌル補正チェック" & vbCrLf & _
                      "　　ＨＡＭＬＯＧ、　ＤＸＣＣ、ＪＣＣ、ＩＯＴＡ、学習、マネージャ、環境、" & vbCrLf & _
                      "　　内のヌルを修正します。" & vbCrLf & _
                      "　　ヌルが有れば検索等に失敗します。おかしいなと感じる場合は実施するとヌ" & vbCrLf & _
                      "　　ル状態の橋をが修正されます。" & vbCrLf & _
                      "　　テルネットについてはテルネット画面内のツールにあります。" & vbCrLf & vbCrLf & _
                      "★　WWW検索 [/]" & vbCrLf & _
                      "　　インターネット検索時に「/の移動地」を除いて検索します。" & vbCrLf & vbCrLf & _
                      "★　ＧＬ取り込みの有無設定" & vbCrLf & _
                      "　　検索時にテルネットからＧＬ表示が有った場合に取り込みを行うかの設定" & vbCrLf & _
                      "　　ＷＡＳＡを正確に管理している場合は取り込まないに設定しカード受領時に" & vbCrLf & _
                      "　　記載します。" & vbCrLf & vbCrLf & _
                      "★　メイン画面業務日誌のソート" & vbCrLf & _
                      "　　メイン画面のソートを決定します。" & vbCrLf & vbCrLf & _
                      "★　「ＱＲＺ．ＣＯＭ」セッション再要求（ＸＭＬ契約者のみ使用可）" & vbCrLf & _
                      "　　ＱＲＺ．ＣＯＭのセッション切れの場合に再接続手続きを行います。" & vbCrLf & _
                      "　　通常は、検索時に自動処理しますので不要です。" & vbCrLf & vbCrLf & _
                      "★　テキストファイルのソート関係" & vbCrLf & _
                      "　　コンボボックスで選択したファイルをソートします。" & vbCrLf & _
                      "　　日本語が含まれていますと正しく動作しません。　" & vbCrLf & _
                      "　　直接テキスト名を書込みもＯＫです。" & vbCrLf & vbCrLf & _
                      "★　不正ＧＬ番号削除" & vbCrLf & _
                      "　　２桁、３桁、５桁、－記号のデータを削除します。" & vbCrLf & _
                      "　　結果はこの欄に表示されます。" & vbCrLf & vbCrLf & _
                      "★　先読み時のＢｅｅｐ音" & vbCrLf & _
                      "　　先読み時に1文字入力ごとに音を出す選択" & vbCrLf & vbCrLf & _
                      "★　初期起動時のモード別スプリット周波数（単位Khz）" & vbCrLf & _
                      "　　無線機のスプリット時に各モード毎にスプリットのＵＰ、ＤＯＷＮの幅を好みで設定できます。" & vbCrLf & _
                      "　　（Ｋｈｚ．１００ｈｚ）で設定できます。" & vbCrLf

            Case 3
                'ＤＸＣＣリストメンテナンス
                MSG = "★★★　ＤＸＣＣリストをメンテナンス　★★★" & vbCrLf & vbCrLf & _
                      "★　②の処理を行った場合は、③を合わせて実施することによりＤＸＣＣ" & vbCrLf & _
                      "　　リストが交信登録したデータにより再整備されます。" & vbCrLf & vbCrLf & _
                      "①　ＤＸＣＣファイルメンテナンス" & vbCrLf & _
                      "　　「BGADXCCLIST.TXT」に基づきＤＸＣＣファイルを更新します。" & vbCrLf & _
                      "　　ＱＳＯ結果「Ｔ」「Ｒ」「コールサイン」については、変更を行いません。" & vbCrLf & _
                      "　　ＤＸＣＣカントリーリストが変更等で新しいテキストファイルがアップ" & vbCrLf & _
                      "　　された場合に実施してください。" & vbCrLf & _
                      "　　（通常は、自動でアップデートされるので使用しません。）" & vbCrLf & vbCrLf & _
                      "②　消滅登録以外の交信済データのＤＸＣＣ更新" & vbCrLf & _
                      "　　消滅カントリーとして登録しているデータ以外の全ての交信データの" & vbCrLf & _
                      "　　ＤＸＣＣを現在の学習機能により「プリフィッ、ＤＸＣＣ番号」を更新" & vbCrLf & _
                      "　　登録します。" & vbCrLf & _
                      "　　また、学習機能の中の特別局として消滅カントリーの場合は、プリフィ" & vbCrLf & _
                      "　　ックスの前に「･」を附して消滅カントリーとして登録します。" & vbCrLf & vbCrLf & _
                      "　　※　ブレグレスバーの終了後、データ量によりマスターファイルへ書き" & vbCrLf & _
                      "　　　　込むために相当な時間がかかります。" & vbCrLf & _
                      "　　　　終了のメッセージまで他の作業を行わないでください。" & vbCrLf & vbCrLf & _
                      "③　ＤＸＣＣカントリーリストを一括再構築します。" & vbCrLf & _
                      "　　交信登録済局のＤＸＣＣ番号に基づきＤＸＣＣリストを再構築します。" & vbCrLf & _
                      "　　（「R」「T」「コールサイン」をＤＸＣＣリストに登録します。）" & vbCrLf & _
                      "　　実施時に自動でフォルダーごとのバックアップを実施します。" & vbCrLf & _
                      "　　念のためＵＳＢ等にも「JALVOLIN.ACCDB」を保存しておいてください。" & vbCrLf & _
                      "　　（カントリー毎の個別修正はメイン画面の「ＤＸＣＣ保守」で実施）" & vbCrLf & vbCrLf & _
                      "④　不正データの抽出" & vbCrLf & _
                      "　　登録内容不足による不正と思われるデータを抽出して表示します。" & vbCrLf & vbCrLf & _
                      "⑤　カントリーリストをエクスポートします。" & vbCrLf & _
                      "　　（代表者が補正ファイルを作成するためのもので、通常は使用しません。）" & vbCrLf

            Case 4
                'ＩＯＴＡリストファイルメンテナンス
                MSG = "★★★　ＩＯＴＡリストファイルをメンテナンス　★★★" & vbCrLf & _
                      "★　ＩＯＴＡリストメンテナンス　＝　「iotaTORMEDOR.txt」からのファイル更新" & vbCrLf & _
                      "　　「iotaTORMEDOR.TXT」によりＩＯＴＡリストの追加、消滅処理、ＤＸＣＣ番号、" & vbCrLf & _
                      "　　ＩＯＴＡ名、プリフィックス名を補正します。" & vbCrLf & _
                      "　　(誤り等を発見しましたらＢＧＡＬＯＧ利用者全員の補正のため報告を願" & vbCrLf & _
                      "　　います。)" & vbCrLf & vbCrLf & _
                      "★　交信済データからのＩＯＴＡファイル更新" & vbCrLf & _
                      "　　ＱＳＯ登録済のデータのＩＯＴＡ番号からＩＯＴＡリストファイルを更新" & vbCrLf & _
                      "　　します。" & vbCrLf & vbCrLf & _
                      "★　「IOTA No」からプリフィックスの書き込み（DALRARIA 用ツール）" & vbCrLf & _
                      "　　ＤＸＣＣ番号に基づきＢＧＡＬＯＧ用のプリフィックスをプリフィックス" & vbCrLf & _
                      "　　欄に書き込みます。" & vbCrLf & _
                      "　　他のＩＯＴＡリストから取り込み時（iotaTORMEDOR.TXT作成時）にのみ使用し" & vbCrLf & _
                      "　　ます。" & vbCrLf & vbCrLf & _
                      "★　「iotaTORMEDOR.txt」へエクスポート（DALRARIA 用ツール）" & vbCrLf & _
                      "　　ＩＯＴＡリストからメンテナンス用を作成します。" & vbCrLf & _
                      "　　（iotaTORMEDOR.txt ＝ 全ユーザーカントリーリスト補正、統一用テキスト）" & vbCrLf

            Case 5
                'ＪＣＣリストファイルをメンテナンス　＝　hiragana.txtファイルから
                MSG = vbCrLf & _
                      "★　交信済データからのＪＣＣリスト更新" & vbCrLf & _
                      "　　業務日誌に登録しているデータのＪＣＣ番号欄により、" & vbCrLf & _
                      "　　「ＪＣＣリストを」更新します。" & vbCrLf & _
                      "　　" & vbCrLf & _
                      "★　交信データの住所からＪＣＣ番号取得" & vbCrLf & _
                      "　　業務日誌に登録しているデータの住所欄の漢字により、ＪＣＣ番号欄に" & vbCrLf & _
                      "　　「ＪＣＣ番号」を登録します。" & vbCrLf & _
                      "　　注意" & vbCrLf & _
                      "　　　市、郡、のみの登録を行い区町村は認識しません。　　" & vbCrLf & vbCrLf & _
                      "★　交信データのＪＣＣから市町村名取得" & vbCrLf & _
                      "　　ＪＣＣ番号から住所(市町村名)を取得します。" & vbCrLf & _
                      "　　注意" & vbCrLf & _
                      "　　　市、郡、のみの登録を行い区町村は認識しません。　　" & vbCrLf & _
                      "　　" & vbCrLf & _
                      "★　ＪＣＣ番号欄に数字と英数字以外が記入されていれば削除します。" & vbCrLf & _
                      "　　すべて書き換えますので注意" & vbCrLf & vbCrLf & _
                      "★　ＪＣＣ番号欄の漢字住所をＪＣＣ番号に変換します。" & vbCrLf & _
                      "　　ＪＡのみ対象" & vbCrLf

            Case 6
                'ＣＱ年間ＤＸＣＣアワード
                MSG = "★　ＣＱ誌［年間ＤＸＣＣ］アワード申請用テキスト作成" & vbCrLf & _
                      "　プリフィックス順に交信局情報を出力します。" & vbCrLf & _
                      "　抽出局：□＝古い交信優先、レ＝新しい交信優先" & vbCrLf & _
                      "　出力ファイル" & vbCrLf & _
                      "　　□＝［YEAR_DX.TXT］＝内容確認用（プリフィックス表示）" & vbCrLf & _
                      "　　レ＝［YEAR_CQ.TXT］＝ＣＱ出版提出用（エクセル変換用のカンマ区切り）" & vbCrLf & _
                      "　　　　　　　　　　　 住所表示：住所欄取込Notエンティティ）" & vbCrLf

            Case 7
                'ＷＡＳＡ－ＨＦアワード
                MSG = "ＷＡＳＡ－ＨＦアワード対応" & vbCrLf & vbCrLf & _
                      "変更点等の要望をお待ちしています。" & vbCrLf

            Case 8
                'ＪＳＴ　⇒　ＧＭＴ
                MSG = vbCrLf & _
                      "★　ＪＳＴ　⇒　ＧＭＴ　へ変換します。" & vbCrLf & _
                      "　　正しく日付が記載されているもののみを変換します。" & vbCrLf & vbCrLf & _
                      "★　有効コムポートチェック" & vbCrLf & _
                      "　　単に現在、デバイスに登録されている有効ポートを表示するのみで機能は在りません。" & vbCrLf

            ' The database path in tab 9's guidance is literal text; changing where the program
            ' keeps its data does not update this message.
            Case 9
                'データ初期化
                MSG = vbCrLf & _
                      "サンプル等のデータ「C:\JALVOLIN\JALVOLIN.ACCDB」を初期化します。" & vbCrLf & _
                      "10本のファイルの内各ボタンのデータを初期化します。" & vbCrLf & vbCrLf & _
                      "★　ＱＳＯデータ初期化" & vbCrLf & _
                      "　　サンプル等の業務日誌（ＱＳＯデータ）を初期化します。" & vbCrLf & vbCrLf & _
                      "★　ＤＸＣＣカントリーリストのＱＳＯ分「Ｔ・Ｒ、コールサイン」を初期化します。" & vbCrLf & _
                      "　　ＤＸＣＣ番号、カントリーリスト、距離、角度等の基本部分は削除いたしません。" & vbCrLf & vbCrLf & _
                      "★　ＪＣＣデータ初期化" & vbCrLf & _
                      "　　ＪＣＣデータのＱＳＯ分「Ｔ・Ｒ、コールサイン」を初期化します。" & vbCrLf & _
                      "　　ＪＣＣ番号、市町村名等の基本部分は削除いたしません。" & vbCrLf & vbCrLf & _
                      "★　ＩＯＴＡデータの初期化" & vbCrLf & _
                      "　　ＩＯＴＡデータのＱＳＯ分「Ｔ・Ｒ、コールサイン」を初期化します。" & vbCrLf & _
                      "　　ＩＯＴＡ番号、カントリー等の基本部分は削除いたしません。" & vbCrLf & vbCrLf & _
                      "★　使用中に自動処理のためにここでの処理は不要です。" & vbCrLf & _
                      "　・　環境設定（オプション設定）ファイル" & vbCrLf & _
                      "　　　初回使用時に使用者のデータに変更する必要があります。" & vbCrLf & _
                      "　　　未変更の場合はＬＯＧは正しく動作しませんので注意願います。" & vbCrLf & _
                      "　・　ＤＸＣＣカントリー学習ファイル" & vbCrLf & _
                      "　・　マネージャファイル" & vbCrLf & _
                      "　・　テルネット取込ファイル" & vbCrLf & _
                      "　・　ペディション管理ファイル" & vbCrLf & _
                      "　・　年間ＤＸＣＣ管理ファイル" & vbCrLf

            ' Tab 10's text lists the ADIF field names and maximum lengths for import. It is only
            ' displayed here and has no effect on how an import runs.
            Case 10
                'データインポートチェック
                MSG = vbCrLf & _
                      "★★★　実施前確認　★★★　（インポートするデータの改行を要確認です。）" & vbCrLf & vbCrLf & _
                      "赤い色のボタンで［EOR］の後に［改行］があるかを確認してからインポートしてください。" & vbCrLf & vbCrLf & _
                      "★　外部ソフトからの「ＡＤＩＦ」データをインポート" & vbCrLf & vbCrLf & _
                      "　※　処理エラー等のトラブルを避けるためにカナラスバックアップ後に使用してください。" & vbCrLf & vbCrLf & _
                      "　コンテストソフト等、他のプログラムで作成した「ＡＤＩＦ」データから" & vbCrLf & _
                      "　ＢＧＡＬＯＧへ取り込みます。" & vbCrLf & vbCrLf & _
                      "※　非常に多くのチェックを行いますのでデータ量に基づき多くの時間を" & vbCrLf & _
                      "　　必要とします。" & vbCrLf & vbCrLf & _
                      "★　事前に「JALVOLIN.ACCDB」をＵＳＢ等に保存しておいてください。" & vbCrLf & vbCrLf & _
                      "　次の内容を確認しながら実施してください。" & vbCrLf & vbCrLf & _
                      "１　事前に取り込むＡＤＩＦファイルをＢＧＡＬＯＧフォルダーへコピーし" & vbCrLf & _
                      "　　ておきます。" & vbCrLf & vbCrLf & _
                      "２　次の事前説明文を確認後、取り込むソフトをプルダウンメニューより選" & vbCrLf & _
                      "　　択します。" & vbCrLf & _
                      "　　この画面にそのソフト独自の注意事項等が表示されますので確認して実" & vbCrLf & _
                      "　　施してください。" & vbCrLf & vbCrLf & _
                      "　　※　取り込みたいソフト表示されない場合は、その「ソフト名」と「Ａ" & vbCrLf & _
                      "　　　　ＤＩＦファイル」をお送りいただきますと追加をしていきます。" & vbCrLf & vbCrLf & _
                      "３　事前にインポートするデータの名前をテキスト欄に記載します。" & vbCrLf & vbCrLf & vbCrLf & _
                      "★　事前説明文" & vbCrLf & vbCrLf & _
                      "　ADIFデータが同一フォルダー「JALVOLIN」内に以下有れば取り込まを開始します。" & vbCrLf & vbCrLf & _
                      "　次の項目があれば取り込み、無い場合は無視します。" & vbCrLf & _
                      "　取り込みたいデータが下記以外の項目となっている場合で処理できない項目が有った場合は、プログラムを対応させていきますのて、ADIFのデータとその内容をお送りください。" & vbCrLf & _
                      "　取り込む項目のＢＧＡＬＯＧの項目別MAX値以上の場合はMAX値までに切り詰められます。" & vbCrLf & _
                      "　（コールサインが１５垣外を超えた場合は15バイトに切り詰められます。）" & vbCrLf & _
                      "　プリフィックスやＤＸＣＣ番号は学習機能により自動登録されます。" & vbCrLf & _
                      "　ニューカントリーバンド別モード別への登録を行います。" & vbCrLf & vbCrLf & _
                      "取り込み可能データ（<ADIFNAME:MAX>ﾃﾞｰﾀｻﾝﾌﾟﾙ）" & vbCrLf & vbCrLf & _
                      "⓪<QSOno:20>自動作成（ｲﾝﾃﾞｯｸｽ）" & vbCrLf & _
                      "  DATE + TIME + NO" & vbCrLf & _
                      "①<CALL:15>DALRARIA" & vbCrLf & _
                      "②<QSO_DATE:8>20140605" & vbCrLf & _
                      "②<TIME_ON:4>1200" & vbCrLf & _
                      "  DATE + TIME = 2014/06/05 12:00" & vbCrLf & _
                      "③<MODE:10>RTTY" & vbCrLf & _
                      "④<FREQ:10>21.123.0" & vbCrLf & _
                      "⑤<RST_SENT:4>599" & vbCrLf & _
                      "⑥<RST_RCVD:4>599" & vbCrLf & _
                      "⑦<COUNTRY:10>JA" & vbCrLf & _
                      "⑧<DXCC:3>339" & vbCrLf & _
                      "⑨<NAME:30>TARO（日本語対応済み）" & vbCrLf & _
                      "⑩<PFX:60>JAPAN" & vbCrLf & _
                      "⑪<QSL_VIA:15>DALRARIA" & vbCrLf & _
                      "⑫<Ped:1>C" & vbCrLf & _
                      "⑬<CQZ:8>AS-25" & vbCrLf & _
                      "⑭<QSL_SENT:5>T" & vbCrLf & _
                      "⑮<QSL_RCVD:5>R" & vbCrLf & _
                      "⑯<LoTW_R:15>R 20140129" & vbCrLf & _
                      "⑰<COMMENT:59>JALVOLIN（日本語対応済み）" & vbCrLf & _
                      "⑱<NOTES:200>JALVOLIN PRG（日本語対応済み）" & vbCrLf & _
                      "⑲<JCC:15>33810" & vbCrLf & _
                      "⑳<GRIDSQUARE:10>PM63IS" & vbCrLf & _
                      "㉑<IOTA:10>AS-027" & vbCrLf & _
                      "㉒<Hidou:30>SAMPLE-CITY（日本語対応済み）" & vbCrLf & _
                      "㉓<Midou:20>SAMPLETOWN（日本語対応済み）" & vbCrLf & _
                      "㉔<RIG:20>IC-7800" & vbCrLf & _
                      "㉕<TX_PWR:10>200" & vbCrLf & _
                      "㉖<Sinsei:10>DXCC" & vbCrLf & _
                      "㉗<PREsort:15> DALRARIA" & vbCrLf & vbCrLf & _
                      "注意、同じデータを２度取り込むとインデックスが同じとなり、エラーが発" & vbCrLf & _
                      "　　　生して取り込めません。" & vbCrLf & _
                      "　　　（重複作業を実施しない様に注意願います。）" & vbCrLf & vbCrLf & _
                      "その他、取り込みデータのうち最初のデータのフォントの大きさが乱れる場合" & vbCrLf & _
                      "　　　　がありますが、現在当方でも原因が不明です。" & vbCrLf & vbCrLf & _
                      "　　　　日付・時間データの無いデータを取り込む場合はチェックボックス" & vbCrLf & _
                      "　　　　をＯＮ（レ）にしてください。" & vbCrLf

            ' Tab 11 returns early while KyouyuDT(1) is "1", leaving Text_OptionMSG untouched;
            ' KyouyuDT(0) has already been set to "1" before this exit.
            Case 11
                'データインポート　＝　旧BAGAログ
                If KyouyuDT(1) = "1" Then Exit Sub
                MSG = vbCrLf & _
                      "★　作業は２つのボタンを押すのみです。" & vbCrLf & vbCrLf & _
                      "　　バックアップを取り確認をしてから作業を実施してください。" & vbCrLf & vbCrLf & _
                      "　　作業は「②」⇒「④」のボタンを押すのみです。" & vbCrLf & vbCrLf & _
                      "　　取込件数に合わせて時間がかかります。"

            Case 12
                'データエクスポート
                MSG = vbCrLf & _
                      "★　エクスポート" & vbCrLf & _
                      "　　すべてのデータをＡＤＩＦとして出力します。" & vbCrLf & _
                      "　　日本語についてもＢＧＡＬＯＧインポートと同様に1バイトとして出力します。" & vbCrLf & _
                      "　　他のＰＣで処理したデータをマージするために出力します。" & vbCrLf

            Case 13
                'ＪＡＲＬ関連アワード
                MSG = vbCrLf & _
                      "★　ＪＡＲＬ関連アワード" & vbCrLf & vbCrLf & _
                      "これらは投入済の全データを対象に処理します。" & vbCrLf & vbCrLf & _
                      "★　大量に書き換えが発生する場合" & vbCrLf & _
                      "　・　進捗バー動作中" & vbCrLf & _
                      "　　　［検索、書換］等の作業中" & vbCrLf & vbCrLf & _
                      "　・　進捗バー停止でバーが表示中" & vbCrLf & _
                      "　　　　処理した作業をマスターファイルへ書き込み中" & vbCrLf & _
                      "　　　　（整合作業に時間が必要）" & vbCrLf & vbCrLf & _
                      "　・　作業終了" & vbCrLf & _
                      "　　　　進捗バー全体が画面から全て消えると作業終了" & vbCrLf & vbCrLf & vbCrLf & _
                      "注意：" & vbCrLf & _
                      "　　進捗バーが完全に消えるまで他の作業は実施しないでください。" & vbCrLf & _
                      "　　別の作業や画面をクリックするとＰＣの能力が低い場合は、" & vbCrLf & _
                      "　　［ハングアップ］の可能性があります。"

            Case 14
                '不正データチェック
                Text_OpMsg.Text = "※　チェックによりエラーデータが表示された場合" & vbCrLf & _
                                  "右にボタンがある場合 ： 自動補正が可能（内容を確認してから実施）" & vbCrLf & _
                                  "個別修正の場合 ： 行先頭から４０バイト位をクリック ⇒ メイン画面に抽出" & vbCrLf & _
                                  "抽出は日時で抽出します。（同タイムのデータも抽出されます。）"

                ' Tab 14 fills two boxes: Text_OpMsg gets the short note on acting on flagged
                ' rows, and MSG gets the longer guidance below. Tab 14 is also the page
                ' Option_Load selects on every load.
                MSG = vbCrLf & _
                      "不正データチェック　（必ず外部メモリーにバックアップを行ってください。）" & vbCrLf & vbCrLf & _
                      "　下記の登録データの中でプログラムエラーを起こす可能性のあるデータをピックアップします。" & vbCrLf & vbCrLf & _
                      "　　●✖▲　チェックに引っ係ったデータは修正してください。　▲✖●　" & vbCrLf & vbCrLf & _
                      "★　自動修正" & vbCrLf & _
                      "　　右にある自動補正ボタンをクリックしてください。" & vbCrLf & _
                      "　　修正後、再度不正データチェックを行ってください。" & vbCrLf & _
                      "　　これを繰り返しても残っているデータは個別修正をおみなってください。" & vbCrLf & vbCrLf & _
                      "★　個別修正" & vbCrLf & _
                      "　　抽出された項目の行をクリックしてください。" & vbCrLf & _
                      "　　クリックするとメイン画面に該当のデータが抽出されますのでその内容をチェックして修正してください。" & vbCrLf & vbCrLf & vbCrLf & _
                      "その他" & vbCrLf & _
                      "　この処理を実施してもエラーが発生する場合は「ＪＡ５ＢＧＡ」まで「C:\JALVOLIN\JALVOLIN.ACCDB」を添付してメールにてレポートください。" & vbCrLf & _
                      "　メールで送れない場合はスカイプで送ってください。（３００Ｍｂまで可能）" & vbCrLf & _
                      "　・　エラーとなった局の「コールサイン、日付、エラー内容（作業）」等、気が付いた内容" & vbCrLf & _
                      "　　　極力画像を添付してください。" & vbCrLf & vbCrLf & _
                      "チェックに引っかかった場合" & vbCrLf & _
                      "　　修正が必要ですが、正しいデータが抽出された場合はその内容をレポート願います。" & vbCrLf & vbCrLf & _
                      "プリフィックス" & vbCrLf & _
                      "　プリフィックスについては、「ＤＸＣＣ保守」フォルダーの「②学習機能により修正」、「ＤＸＣＣリストを再構築」" & vbCrLf & _
                      "　により補正してください。" & vbCrLf & _
                      "　この画面ではエラー防止に特化しています。" & vbCrLf

        End Select

        ' Single write point for the guidance box. It is reached by every path except tab 11's
        ' early exit, including indexes with no case, which write the empty string.
        Text_OptionMSG.Text = MSG

    End Sub

    ''' <summary>
    ''' Option_Load runs on the form's Load event. It loads
    ''' the station table, shows the guidance for the current tab, moves to tab 14, restores the
    ''' saved position and marks the window open.
    ''' </summary>
    Friend Sub Option_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Marks the window active as soon as loading starts; Tab_Option_Selected sets the same
        ' value again, and only Option_FormClosing clears it.
        KyouyuDT(0) = "1"
        ' Fills the HAMCAN table of JALVOLINDataSet through its table adapter, so controls bound
        ' to it have rows when the form first appears. A database error here is not caught and
        ' stops the rest of Load.
        Me.HAMCANTableAdapter.Fill(Me.JALVOLINDataSet.HAMCAN)
        ' Manual start position makes Windows Forms keep the Location assigned further down
        ' instead of choosing its own placement.
        Me.StartPosition = FormStartPosition.Manual

        ' Calls the handler directly so the box has text for whichever tab is current at load
        ' time, without depending on the control raising Selected.
        Call Tab_Option_Selected(Nothing, Nothing)
        ' When this changes the index, the tab control raises Selected and the handler runs again,
        ' replacing the text from the call above with tab 14's guidance and the Text_OpMsg note.
        ' If the index was already 14, the direct call above has already shown that text.
        Tab_Option.SelectedIndex = 14

        ' wxb holds a row position found in the binding source; wxx and wxy are the window
        ' coordinates and end up 0 if the lookup fails.
        Dim wxb, wxx, wxy As Integer
        Try
            ' Find returns the position of the row whose Koumoku column equals OPTION_X, or -1
            ' when none matches. That position is used as a row index into KankyouDataGridView,
            ' whose third column (index 2) holds the value. For example, if that row sits at
            ' position 5 and holds 120, wxx becomes 120. A -1 index, or a value that cannot
            ' convert to Integer, throws into the Catch. The lookup assumes the grid shows rows in
            ' the same order as the binding source.
            wxb = DormeLio.KankyouBindingSource.Find("Koumoku", "OPTION_X") : wxx = DormeLio.KankyouDataGridView.Item(2, wxb).Value
            ' Same lookup for OPTION_Y, reusing wxb; if the X lookup throws, this line never runs.
            wxb = DormeLio.KankyouBindingSource.Find("Koumoku", "OPTION_Y") : wxy = DormeLio.KankyouDataGridView.Item(2, wxb).Value
        Catch ex As Exception
            ' A failure in either lookup resets both coordinates, so a valid X is discarded when
            ' only Y is bad. The form then opens at 0,0 after Voice is called with a request to
            ' check the options-screen setting.
            wxx = 0 : wxy = 0
            Voice("オプション画面設定の環境を　チェックしてください。")
        End Try

        ' Places the form's top-left corner at the stored pair; for example, OPTION_X 120 and
        ' OPTION_Y 80 give Point(120, 80).
        Me.Location = New Point(wxx, wxy)

        '画面表示中フラグ
        FormOnOff(13) = "1"

        ' A "1" here is a one-shot request to switch to the WSJTXLOG page and show the log file
        ' instead of guidance.
        If KyouyuDT(1) = "1" Then
            '旧バージョンからの確認メッセージ
            Tab_Option.SelectedTab = WSJTXLOG
            ' Cleared only after the tab switch, so the Selected event raised by that switch still
            ' sees "1"; if the switch lands on tab 11, the handler exits without writing text.
            ' Clearing the flag means the next load shows normal guidance unless the flag is set
            ' to "1" again.
            KyouyuDT(1) = ""

            ' The log is read whole as Shift-JIS text and replaces any guidance text already in
            ' the box. The file must exist in JALVOLIN_MainDir; any exception from opening or
            ' reading it leaves this method uncaught.
            Using WKFILE As New System.IO.StreamReader(JALVOLIN_MainDir & "\wsjtx.log", System.Text.Encoding.GetEncoding("Shift-JIS"))
                Text_OptionMSG.Text = WKFILE.ReadToEnd
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Runs when the form starts closing: it clears the two flags that Load and the tab handler
    ''' set, then hides the window. Because e is typed as plain EventArgs, this handler cannot
    ''' cancel the close, so closing continues after Hide.
    ''' </summary>
    Friend Sub Option_FormClosing(sender As System.Object, e As System.EventArgs) Handles Me.FormClosing
        ' Resets the active flag that both Option_Load and Tab_Option_Selected set to "1"; the off
        ' value is an empty string, not "0".
        KyouyuDT(0) = ""
        ' Clears this window's shown flag in FormOnOff, set to "1" near the end of Option_Load.
        FormOnOff(13) = ""
        Me.Hide()
    End Sub


End Class
