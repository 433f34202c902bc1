' Declares delegate signatures only, with no handlers and no calls, so callers across
' Domain.Application can pass or invoke methods with matching parameter lists, usually referring
' to them without the module name.
Namespace Domain
Namespace Application
 Module Delegaten

#Region " Delegaten "

	Public Delegate Sub AspectTree(ByVal user As String, ByVal gui As String, ByVal domainname As String, ByVal aktive As String)

	Public Delegate Sub GuiIdSetzen(ByVal gui As Int32)

	Public Delegate Sub Deployment(ByVal guiid As String, ByVal wer As String, ByVal was As String, ByVal time As String)

	''' <summary>
	''' All thirteen parameters are Strings, so a handler must parse any numeric or boolean meaning
	''' itself.
	''' </summary>
	Public Delegate Sub PackageConverter(ByVal guiid As String, ByVal username As String, ByVal realname As String, ByVal email_extern As String, ByVal email_dom As String, ByVal email_kon As String, ByVal dns As String, ByVal mysql As String, ByVal web As String, ByVal subdom As String, ByVal ftp As String, ByVal changed As String, ByVal aktiv As String)

	''' <summary>
	''' Every parameter is a String, guiid included.
	''' </summary>
	Public Delegate Sub MenuManager(ByVal guiid As String, ByVal ex_ma As String, ByVal ma_do As String, ByVal ma_ko As String, ByVal d_n_s As String, ByVal My_SQl As String, ByVal W_e_B As String, ByVal Sub_Dom As String, ByVal F_d_P As String, ByVal Akt_iv As String)

	''' <summary>
	''' guiid is Int32 here and in GuiIdSetzen but String elsewhere.
	''' </summary>
	Public Delegate Sub SolutionFactory(ByVal meldung As String, ByVal guiid As Int32)
#End Region

End Module
End Namespace
End Namespace
