' テーブルの列番号とフラグ
Public Enum Enum_kisyu_table
    ''' <summary>
    ''' Column of table_kisyu; the tests store 1 for パチンコ and 2 for スロット.
    ''' </summary>
    kisyukubun = 55                 '機種区分
End Enum

Public Enum syushi
    eigyo_nitiji = 2                '0：有効行
    nen = 3
    tuki = 4
    hi = 5
End Enum

Public Enum flag
    off = 0
End Enum
