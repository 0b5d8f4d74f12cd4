''' <summary>
''' Holds shared constants: the registry key under which Setup stores its Method and Input choices,
''' a version string, and page links.
''' </summary>
Module Variables

    ''' <summary>
    ''' Setup reads and writes this key under the HKLM root through RegValue_Read and RegValue_Set.
    ''' </summary>
    Public Const RegKey_ThisSoftware As String = "SOFTWARE\solmeza\uniKode for Tamil\"
    Public Const CurVersion As String = "1.00"

    Public Const WebPageLink As String = "http://solmeza.com/tamil/index.html"
    Public Const TVLink As String = "http://solmeza.com/india/india_tv.html"
    Public Const RadioLink As String = "http://solmeza.com/hindi/india_radio.html"
    Public Const WebPageThanksLink As String = "http://solmeza.com/tamil/thankyou_unikode_tamil.html"

End Module
