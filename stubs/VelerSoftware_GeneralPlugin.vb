''' <summary>
''' Remplaçant (stub) de la bibliothèque externe VelerSoftware GeneralPlugin, qu'aucun dépôt ne
''' fournit : seuls les trois membres qu'appelle Fenêtre1 y sont, et chacun fait le vrai travail.
''' </summary>
Public Module VelerSoftware_GeneralPlugin

	''' <summary>
	''' True quand une interface réseau de la machine est en service, sans trafic vers l'extérieur.
	''' </summary>
	Public Function IsConnected() As Boolean
		Return System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable()
	End Function

	''' <summary>
	''' Arrête chaque processus de ce nom ; attendre demande d'attendre la fin de chacun.
	''' </summary>
	Public Sub KillProc(ByVal nom As String, ByVal attendre As Boolean)
		For Each processus As Process In Process.GetProcessesByName(nom)
			processus.Kill()
			If attendre Then processus.WaitForExit()
		Next
	End Sub

	''' <summary>
	''' Version du runtime .NET sur lequel tourne le programme.
	''' </summary>
	Public Function GetFrameworkVersion() As String
		Return Environment.Version.ToString()
	End Function
End Module
