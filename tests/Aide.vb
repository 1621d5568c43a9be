''' <summary>
''' Aides des tests : ferme les messages que montre la fenêtre et sert Version.txt sur 127.0.0.1.
''' </summary>
Module Aide

	''' <summary>
	''' Fait action ; chaque fenêtre ouverte autre que fenetre (un message) est lue par lire, puis fermée une fois.
	''' </summary>
	Public Function Messages(ByVal fenetre As Form, ByVal action As Action, Optional ByVal lire As Func(Of Form, String) = Nothing) As List(Of String)
		Dim vus As New List(Of String)
		Dim fermes As New List(Of Form)
		Dim minuterie As New Timer With {.Interval = 200}
		AddHandler minuterie.Tick, Sub()
			For Each message As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot fenetre AndAlso f.Visible AndAlso Not fermes.Contains(f)).ToList()
				fermes.Add(message)
				vus.Add(If(lire Is Nothing, message.Text, lire(message)))
				message.Close()
			Next
		End Sub
		minuterie.Start()
		action()
		minuterie.Dispose()
		Return vus
	End Function

	''' <summary>
	''' Serveur de mise à jour de l'essai : rend version à chaque demande, à l'adresse AdresseVersion de App.config.
	''' </summary>
	Public Function Servir(ByVal version As String) As Net.HttpListener
		Dim serveur As New Net.HttpListener
		serveur.Prefixes.Add("http://127.0.0.1:8766/")
		serveur.Start()
		Threading.Tasks.Task.Run(Sub()
			Try
				While True
					Dim contexte = serveur.GetContext()
					Dim octets = Text.Encoding.ASCII.GetBytes(version)
					contexte.Response.OutputStream.Write(octets, 0, octets.Length)
					contexte.Response.Close()
				End While
			Catch ex As Exception
			End Try
		End Sub)
		Return serveur
	End Function
End Module
