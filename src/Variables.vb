Module Variables
	
	'Quand les variables sont inscris sur ce modules elle sont global et peuvent étre utilisent a partire de n'import quel forme du projet
	'1 - programers les variables ici dans le Modules Variables
	'2 - (VARIABLES A UTILISER) = sa valeur
    
    'POUR PROGRAMMER VOTRE VARIABLES GLOBAL TAPÉ "Dim" ET CELA DOIT RESSEMBLER A CELA 
    'Dim VARIABLES A UTILISER as  SA VALEUR
    
    Public _manager As My.MyApplication = new My.MyApplication
    ''' <summary>
    ''' Supplies the Network and FileSystem objects used by the update check in Fenêtre1.
    ''' </summary>
    Public _computer As Microsoft.VisualBasic.Devices.Computer = new Microsoft.VisualBasic.Devices.Computer
    Public argument as List(of Object) = new List(of Object)
    ''' <summary>
    ''' Declarations without As are of type Object. Every one of these that Fenêtre1 reads is
    ''' assigned there before it is read.
    ''' </summary>
    Public encrypter = Nothing
    Public encrypter_deux = new Object
    Public Enregistrer = Nothing
    Public message = new Object
    Public net = new Object
    Public nomutilisateur = new Object
    Public pannau = new Object
    Public Pipix_téléchargement = Nothing
    Public temporaire = Nothing
    Public verouillagenum = new Object
    Public version = new Object
    Public Version_actuelle = Nothing
    Public Version_disponible = Nothing
    Public windowsnom = new Object
    Public windowsversion = new Object
    ''' <summary>
    ''' Both forms are built when these module fields are initialized, before either property below
    ''' is read.
    ''' </summary>
    Private _Ecran_de_démarrage1 As Global.VerifInternet_2.Ecran_de_démarrage1 = New Global.VerifInternet_2.Ecran_de_démarrage1
    Private _Fenêtre1 As Global.VerifInternet_2.Fenêtre1 = New Global.VerifInternet_2.Fenêtre1

    ''' <summary>
    ''' A form that has been closed after Show is disposed, so the getter builds a new instance and
    ''' callers never get a disposed form.
    ''' </summary>
    Public Property Ecran_de_démarrage1 As Global.VerifInternet_2.Ecran_de_démarrage1
        Get
            If _Ecran_de_démarrage1.IsDisposed Then
                _Ecran_de_démarrage1 = New Global.VerifInternet_2.Ecran_de_démarrage1
            End If
            Return _Ecran_de_démarrage1
        End Get
        Set(ByVal value As Global.VerifInternet_2.Ecran_de_démarrage1)
            _Ecran_de_démarrage1 = value
        End Set
    End Property

    ''' <summary>
    ''' My.MyApplication takes its main form from this property. A value set here must not be
    ''' Nothing, because the getter reads IsDisposed on it.
    ''' </summary>
    Public Property Fenêtre1 As Global.VerifInternet_2.Fenêtre1
        Get
            If _Fenêtre1.IsDisposed Then
                _Fenêtre1 = New Global.VerifInternet_2.Fenêtre1
            End If
            Return _Fenêtre1
        End Get
        Set(ByVal value As Global.VerifInternet_2.Fenêtre1)
            _Fenêtre1 = value
        End Set
    End Property
End Module
