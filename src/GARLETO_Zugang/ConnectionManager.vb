Namespace GARLETO_Zugang
Partial Public NotInheritable Class ConnectionManager

    Public webCount, mailDomainCount, mailAccountCount, dnsCount, mysqlCount, subDomainCount, ftpCount As Integer
    Public infoText1, infoText2, infoText3, infoText4, infoText5, infoText6, infoText7, infoText8 As String
    Public selectedUserId As Integer
    Public loadCompleted As Boolean
    Public statusThread As System.Threading.Thread


    ''' <summary>
    ''' Shared, so one value serves every ConnectionManager instance and outlives any single form.
    ''' </summary>
    Public Shared statusText, onlineStatusText As String
    Public Shared stateFlag As Boolean = False
    Private customerRowIndex As Integer
    Public deleteSucceeded As Boolean
    Private cronThread As System.Threading.Thread
    Public Shared protocolCount As Integer
    ''' <summary>
    ''' Per instance and starts at zero, unlike the Shared protocolCount above.
    ''' </summary>
    Private protocolLoadCount As Integer = 0
    Private knownDomains As New ListBox

    Private Sub UnusedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
End Namespace
