Public Enum eDataImportError
    ''' <summary>
    ''' ok stays first so it equals 0, the default value.
    ''' </summary>
    ok                  ' 匯入完成，無誤
    ErrorFileOpen       ' Excel檔案無法開啟；續傳時，檔案不是同一個檔案
    ErrorFileFormat     ' 檔案內容格式錯誤
    FileNotExist        ' 來源檔案不存在
    TableAdapterError   ' TableAdapter回傳錯誤
    ErrorDuplicateRecords ' 項目OrderIdx重複
End Enum
