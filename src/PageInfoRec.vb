''' <summary>
''' A Structure, so assignment copies it, and changing a copy leaves the original unchanged.
''' </summary>
Structure PageInfoRec
    Dim m_elapseMsec As Long
    Dim m_status As Integer

    Dim m_pageL As Integer  'Lログページ番号
    Dim m_pageA As Integer  'A:    5Bページ番号
    Dim m_pageB As Integer  'B:    5Bページ番号
    Dim m_pageP As Integer  'P:    5Bページ番号
    Dim m_pageM As Integer  'M:    5Bページ番号
    Dim m_media As Integer
    Dim m_mediaH As Integer
    Dim m_freeBuffCnt As Integer
End Structure
