''' <summary>
''' Shared module-level fields holding one object per screen mode plus a password status string, so
''' any code in the project reaches the same instances.
''' </summary>
Module MainMode
    Public MaineText As eText            '表示選択と集計モードの格納 
    Public MainPassword As Password      'パスワード入力時に格納運用
    Public MainGakureki As Gakureki      '学歴（編集）時に格納運用
    Public MainJobAssist As JobAssist    '職務経歴アシスト
    Public MainJob As eJob               '職務経歴種別メニュー
    Public MainLink As Link              'アウトプットメニュー
    Public MainWrite As eWrite           '編集モードメニュー
    Public MainWord As eWord             '診断モードメニュー
    Public MainBasicInfo As BasicInfo    '基本情報の編集
    ''' <summary>
    ''' Starts as Nothing until assigned.
    ''' </summary>
    Public KKPassword As String          'パスワードが一致すれば"OK"
End Module
