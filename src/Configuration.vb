''' <summary>
''' Holds login, SQL connection and domain settings as shared public fields, each starting as an
''' empty string or False.
''' </summary>
Module Configuration
    Public LoginUser As String = ""
    Public ConnectionStr As String = ""
    Public CFDataSource As String = ""
    Public CFDatabase As String = ""
    Public CFUser As String = ""
    Public CFPasswd As String = ""

    '### Domain ###
    Public UseDomain As Boolean = False
    Public DomainName As String = ""
    Public DomainServer As String = ""
    Public DomainUser As String = ""

    ''' <summary>
    ''' Returns ConnectionStr as stored, so it stays empty until assigned; the CF fields are not
    ''' combined into it here.
    ''' </summary>
    Public Function GetSqlConnString() As String
        Return ConnectionStr
    End Function
End Module
