''' <summary>
''' Description résumée de Fenêtre1
''' </summary>
Public Partial Class Fenêtre1
	
	''' <summary>
	''' The STA threading model is required by Windows Forms, since the dialogs and clipboard it
	''' uses rely on single-threaded COM.
	''' </summary>
	<STAThread()> _
	Public Shared Sub Main()
		' Environment.GetCommandLineArgs puts the executable path at index 0, ahead of the real
		' arguments, and the whole array is handed to Run.
		Variables._manager.Run(Environment.GetCommandLineArgs())
	End Sub
	
	public Sub Fermer(Byval Sender as System.Object, Byval e as System.EventArgs)
		Console.Beep
		' Application.Exit closes every open form once the current handlers return, so the process
		' ends after this click.
		Application.Exit
	End Sub
	Public Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		Variables.version = Variables._manager.Info.Version.ToString
		' Load runs before the window first appears, so this modal box is shown and must be closed
		' before the form becomes visible.
		MessageBox.Show("VerifInternet " & Variables.version & " " & Environment.NewLine & "Pour démarrer , cliquez sur OK !" & Environment.NewLine, "Informations :", System.Windows.Forms.MessageBoxButtons.OK,System.Windows.Forms.MessageBoxIcon.Information)
	End Sub
	
	
	
	Public Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' RunWorkerAsync throws InvalidOperationException if the worker is still busy, so a second
		' click before it finishes fails here.
		backgroundWorker1.RunWorkerAsync("")
		MessageBox.Show("Un processus d'arrière-plan à démarrer !" & Environment.NewLine & "Il vas déterminer si vous êtes connectez à internet .","Un processus d'arrière-plan à démarrer !", System.Windows.Forms.MessageBoxButtons.OK,System.Windows.Forms.MessageBoxIcon.Information)
		' The value must stay within Minimum and Maximum, 0 to 100 by default, or the
		' assignment throws.
		progressBar1.Value = 25
		
		' The connection check itself runs here on the UI thread, not on backgroundWorker1. The
		' Boolean it returns is stored in a late-bound Object.
		Variables.Pipix_téléchargement = VelerSoftware_GeneralPlugin.IsConnected
		
		' Each MessageBox blocks. The bar therefore stays at 50 until the result box is closed,
		' then at 100 until "Terminer" is closed, and is then reset to 0.
		progressBar1.Value = 50
		' Concatenating with & turns the Boolean into the text "True" or "False", which is what
		' the help lines explain.
		MessageBox.Show(Variables.Pipix_téléchargement & Environment.NewLine & Environment.NewLine & "Aide : " & Environment.NewLine & "True = connecter à Internet" & Environment.NewLine & "False = pas connecter à Internet", "Vérification d'internet", System.Windows.Forms.MessageBoxButtons.OK,System.Windows.Forms.MessageBoxIcon.Information)
		progressBar1.Value = 100
		MessageBox.Show("Terminer", "VerifInternet", System.Windows.Forms.MessageBoxButtons.OK,System.Windows.Forms.MessageBoxIcon.Information)
		progressBar1.Value = 0
	End Sub
	
	
	Public Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Variables.windowsversion = Variables._computer.Info.OSVersion
		MessageBox.Show("Votre version de windows est :" & Environment.NewLine & Variables.windowsversion, "Version de Windows", System.Windows.Forms.MessageBoxButtons.OK,System.Windows.Forms.MessageBoxIcon.Information)
	End Sub
	
	
	Public Sub button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Console.Beep
		' Application.Restart shuts down this instance and starts a new one with the same
		' command-line arguments.
		Application.Restart
	End Sub

	Public Sub button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Variables.windowsnom = Variables._computer.Info.OSFullName
		MessageBox.Show("Le nom complet de windows est :" & Environment.NewLine & Variables.windowsnom, "Nom complet de windows", System.Windows.Forms.MessageBoxButtons.OK,System.Windows.Forms.MessageBoxIcon.Information)
	End Sub
	
	
	Public Sub button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Variables.nomutilisateur = Environment.UserName
		MessageBox.Show("Votre nom d'utilisateur est :" & Environment.NewLine & Variables.nomutilisateur, "Nom d'utilisateur", System.Windows.Forms.MessageBoxButtons.OK,System.Windows.Forms.MessageBoxIcon.Information)
	End Sub
	
	Public Sub button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		VelerSoftware_GeneralPlugin.KillProc("explorer",False)
	End Sub
	
	Public Sub button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' NumberLock reads the current keyboard state. The & below prints it as "True" or "False",
		' which matches the help text.
		Variables.verouillagenum = Console.NumberLock
		MessageBox.Show("Le verrouillage numérique est :" & Environment.NewLine & Variables.verouillagenum & Environment.NewLine & Environment.NewLine & "Aide :" & Environment.NewLine & "False = Désactiver" & Environment.NewLine & "True = Activer", "Verrouillage Numérique", System.Windows.Forms.MessageBoxButtons.OK,System.Windows.Forms.MessageBoxIcon.Information)
	End Sub
	
	Public Sub button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Variables.net = VelerSoftware_GeneralPlugin.GetFrameworkVersion
		MessageBox.Show("La version du .net framework est :" & Environment.NewLine & Variables.net, "Version du framework .net", System.Windows.Forms.MessageBoxButtons.OK,System.Windows.Forms.MessageBoxIcon.Information)
	End Sub
	
	''' <summary>
	''' Shown is raised once, after the first display, so this update check runs after Form_Load's
	''' dialog has been closed.
	''' </summary>
	Public Sub Fenêtre1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Variables.Version_actuelle  = Variables._manager.Info.Version.ToString
		
		' Both branches below delete Version.txt; the last argument, overwrite, replaces a copy
		' left behind by an interrupted run. Without network or server, the check is skipped.
		Try
			' The empty strings are the user name and password. False hides the download progress
			' dialog, and 100000 is the connection timeout in milliseconds (100 seconds), during
			' which the UI thread is blocked. Only WebException is caught here.
			Variables._computer.Network.DownloadFile(System.Configuration.ConfigurationManager.AppSettings("AdresseVersion"),Application.StartupPath & "\Version.txt", "", "", False, 100000, True)
		Catch ex As System.Net.WebException
			label1.Text = "VerifWindows n'a pas pu vérifier sa version !"
			Exit Sub
		End Try
		
		
		' Encoding.Default reads the file with the system ANSI code page.
		Variables.Version_disponible = Variables._computer.FileSystem.ReadAllText(Application.StartupPath & "\Version.txt", System.Text.Encoding.Default)

		If Variables.Version_disponible = Variables.Version_actuelle Then
			Variables.Version_actuelle  = Nothing
			Variables.Version_disponible = Nothing
			' OnlyErrorDialogs shows a dialog only if deletion fails, and DeletePermanently
			' bypasses the Recycle Bin.
			FileIO.FileSystem.DeleteFile(Application.StartupPath & "\Version.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
			label1.Text = "VerifWindows est à jour !" & "     http://atelierpixel.example"
			
		Else
			MessageBox.Show("Une nouvelle version de VerifInternet / VerifWindows est diponible !" & Environment.NewLine & "Rendez-vous sur http://atelierpixel.example" & " " & " pour télécharger la derniére version !", "Mise a jour disponible", System.Windows.Forms.MessageBoxButtons.OK,System.Windows.Forms.MessageBoxIcon.Information)
			Variables.Version_actuelle  = ""
			Variables.Version_disponible = ""
			FileIO.FileSystem.DeleteFile(Application.StartupPath & "\Version.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
			label1.Text = "VerifWindows n'est pas à jour ! Rendez-vous sur http://atelierpixel.example"
		End If
	End Sub
	
	Public Sub button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' MessageBoxIcon.None shows the about box without any icon.
		MessageBox.Show("VerifWindows 2.2™" & Environment.NewLine & "Créer par AtelierPixel™" & Environment.NewLine & "©AtelierPixel " & Environment.NewLine & "©2013", "A propos de VerifWindows 2.2", System.Windows.Forms.MessageBoxButtons.OK,System.Windows.Forms.MessageBoxIcon.None)
	End Sub
End Class
