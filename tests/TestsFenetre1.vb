Public Class TestsFenetre1
	Implements IDisposable

	Private fenetre As Fenêtre1
	''' <summary>
	''' The default version served, so the update check sees the program's own version.
	''' </summary>
	Private ReadOnly version As String = GetType(Fenêtre1).Assembly.GetName().Version.ToString()
	''' <summary>
	''' Tests that reach the update check expect this file to be gone afterwards.
	''' </summary>
	Private ReadOnly fichierVersion As String = Application.StartupPath & "\Version.txt"

	''' <summary>
	''' Montre la fenêtre principale du programme, le serveur de mise à jour rendant disponible, et
	''' rend les titres des messages de l'ouverture.
	''' </summary>
	Private Function Ouvrir(Optional ByVal disponible As String = Nothing) As List(Of String)
		fenetre = Variables.Fenêtre1
		' With disponible Nothing the server returns the program's own version. Using stops the
		' listener once Show returns, so it only serves the opening check.
		Using serveur = Servir(If(disponible, version))
			Return Messages(fenetre, AddressOf fenetre.Show)
		End Using
	End Function

	''' <summary>
	''' lire lets a test read window state when each message appears, not after every message is
	''' closed.
	''' </summary>
	Private Function Cliquer(ByVal bouton As Button, Optional ByVal lire As Func(Of Form, String) = Nothing) As List(Of String)
		Return Messages(fenetre, AddressOf bouton.PerformClick, lire)
	End Function

	Public Sub Dispose() Implements IDisposable.Dispose
		' The null check is needed because UneSeuleInstance_LaSecondeSeTermine never sets fenetre.
		fenetre?.Dispose()
	End Sub

	<Fact> Public Sub Demarrage_MontreEcranPuisMessageAvecLaVersion()
		' Fenêtre1.Main sur un fil à part, comme le programme ; l'essai ferme la fenêtre une fois montrée.
		fenetre = Variables.Fenêtre1
		' BeginInvoke queues Close after Shown, so the messages raised during the opening are
		' still read before the window closes.
		AddHandler fenetre.Shown, Sub() fenetre.BeginInvoke(New MethodInvoker(AddressOf fenetre.Close))
		Dim vus As List(Of String) = Nothing
		Dim fil As New Threading.Thread(Sub() vus = Messages(fenetre, AddressOf Fenêtre1.Main))
		Using serveur = Servir(version)
			fil.Start()
			' If Main hangs, the test fails after 20 seconds instead of blocking.
			Assert.True(fil.Join(20000))
		End Using
		Assert.Equal({"VerifWindows 2.2", "Informations :"}, vus)
		Assert.Equal("2.2.0.0", Variables.version)
	End Sub

	<Fact> Public Sub UneSeuleInstance_LaSecondeSeTermine()
		Dim programme = """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VerifInternet2.exe") & """"
		Dim premiere = Process.Start("mono", programme)
		Try
			' Gives the first instance five seconds to start before the second is launched.
			Threading.Thread.Sleep(5000)
			Dim seconde = Process.Start("mono", programme)
			Assert.True(seconde.WaitForExit(10000))
			Assert.Equal(0, seconde.ExitCode)
			' The first instance still running shows that the second exit did not stop it.
			Assert.False(premiere.HasExited)
		Finally
			premiere.Kill()
		End Try
	End Sub

	<Fact> Public Sub MiseAJour_MemeVersion_DitAJour()
		' Un Version.txt laissé par une exécution interrompue est remplacé par le téléchargement.
		IO.File.WriteAllText(fichierVersion, "9.9.9.9")
		Ouvrir()
		Assert.StartsWith("VerifWindows est à jour !", fenetre.label1.Text)
		Assert.False(IO.File.Exists(fichierVersion))
	End Sub

	<Fact> Public Sub MiseAJour_AutreVersion_PrevientEtDitPasAJour()
		Assert.Equal({"Informations :", "Mise a jour disponible"}, Ouvrir("9.9.9.9"))
		Assert.StartsWith("VerifWindows n'est pas à jour !", fenetre.label1.Text)
		Assert.False(IO.File.Exists(fichierVersion))
	End Sub

	''' <summary>
	''' Servir is not called here, so nothing answers on port 8766.
	''' </summary>
	<Fact> Public Sub MiseAJour_ServeurInjoignable_LeDitSansErreur()
		fenetre = Variables.Fenêtre1
		Assert.Equal({"Informations :"}, Messages(fenetre, AddressOf fenetre.Show))
		Assert.Equal("VerifWindows n'a pas pu vérifier sa version !", fenetre.label1.Text)
	End Sub

	<Fact> Public Sub Connexion_AvanceLaBarreEtMontreLaReponse()
		Ouvrir()
		' Each title gets the bar's value at that moment: "Vérification d'internet 50" means the
		' bar was at 50 when that message appeared.
		Dim vus = Cliquer(fenetre.button2, Function(m) m.Text & " " & fenetre.progressBar1.Value)
		Assert.Equal({"Un processus d'arrière-plan à démarrer ! 0", "Vérification d'internet 50", "VerifInternet 100"}, vus)
		Assert.Equal(0, fenetre.progressBar1.Value)
		Assert.IsType(Of Boolean)(Variables.Pipix_téléchargement)
	End Sub

	<Fact> Public Sub VersionDeWindows()
		Ouvrir()
		Assert.Equal({"Version de Windows"}, Cliquer(fenetre.button3))
		Assert.Equal(Environment.OSVersion.Version.ToString(), Variables.windowsversion)
	End Sub

	<Fact> Public Sub NomCompletDeWindows()
		Ouvrir()
		Assert.Equal({"Nom complet de windows"}, Cliquer(fenetre.button5))
		Assert.Equal(New Microsoft.VisualBasic.Devices.ComputerInfo().OSFullName, Variables.windowsnom)
	End Sub

	<Fact> Public Sub NomUtilisateur()
		Ouvrir()
		Assert.Equal({"Nom d'utilisateur"}, Cliquer(fenetre.button6))
		Assert.Equal(Environment.UserName, Variables.nomutilisateur)
	End Sub

	<Fact> Public Sub StopperWindows_ArreteChaqueExplorer()
		' A copy of /bin/sleep named explorer, in a fresh temporary folder, gives two processes
		' that a search by name finds under "explorer".
		Dim explorer = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName, "explorer")
		IO.File.Copy("/bin/sleep", explorer, True)
		Dim processus = {Process.Start(explorer, "60"), Process.Start(explorer, "60")}
		Ouvrir()
		Assert.Empty(Cliquer(fenetre.button7))
		Assert.All(processus, Sub(p) Assert.True(p.WaitForExit(5000)))
	End Sub

	<Fact> Public Sub VersionDuFramework()
		Ouvrir()
		Assert.Equal({"Version du framework .net"}, Cliquer(fenetre.button8))
		Assert.Equal(Environment.Version.ToString(), Variables.net)
	End Sub

	<Fact> Public Sub VerrouillageNumerique()
		Ouvrir()
		Assert.Equal({"Verrouillage Numérique"}, Cliquer(fenetre.button9))
		Assert.Equal(Console.NumberLock, Variables.verouillagenum)
	End Sub

	<Fact> Public Sub APropos()
		Ouvrir()
		Assert.Equal({"A propos de VerifWindows 2.2"}, Cliquer(fenetre.button10))
	End Sub

	<Fact> Public Sub Quitter_ArreteLaBoucleDeLaFenetre()
		' Comme dans le programme, la fenêtre tourne dans Application.Run, sur un fil à part : Application.Exit
		' n'y laisse pas de fin de boucle aux essais suivants.
		Dim fil As New Threading.Thread(Sub()
			fenetre = Variables.Fenêtre1
			' Presses button1 once the window is shown, inside the loop that Application.Run
			' started.
			AddHandler fenetre.Shown, Sub() fenetre.BeginInvoke(New MethodInvoker(AddressOf fenetre.button1.PerformClick))
			Using serveur = Servir(version)
				Messages(fenetre, Sub() Application.Run(fenetre))
			End Using
		End Sub)
		fil.Start()
		Assert.True(fil.Join(20000))
		' fenetre was set on the other thread, and the successful Join above ensures the test
		' reads it after that thread has finished.
		Assert.True(fenetre.IsDisposed)
	End Sub
End Class
