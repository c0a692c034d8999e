' Application-wide shared state: SQL connections, query and report strings, the signed-in user's
' and group's identifiers, and session values such as list filters, time-sheet fields and delay
' thresholds. Because these are Public members of a Module, any code in the project can read or
' overwrite them without qualification, and one value exists for the whole process.
Imports System.Data.SqlClient
Public Module GlobalVars

    'POUR BD CHU
    Public Cn As SqlConnection
    Public Cn_srv As SqlConnection
    '********************

    Public GESSODI As SqlConnection

    Public strConnexion As String
    Public strSQLQuery As String
    Public strFinal As String
    Public strReport As String
    Public strNomTable As String
    Public strCode As String
    Public strNomClient As String
    Public strType As String
    Public strNumero As String
    Public strQuery As String
    Public intListEtat As Integer
    Public intTypEtat As Integer
    Public blnFlag As Boolean
    Public strACCID As String
    '***Pour la conversion des commandes
    Public strIDCOMBO As String
    Public PrixCOMBO As Long
    '**********************************



    Public Const DerniereVersion As String = "2.1"
    Public strMotPasse As String
    Public currentUser As String
    Public intIdEmp As Integer
    Public intUtil As Integer
    Public intIdGroupe As Integer
    Public strNomPrenom As String
    Public strCodeGroupe As String
    Public strNomGroupe As String
    Public intIdAgence As Integer
    Public intMenu As Integer

    Public strCodeClient As String = ""
    Public flagPrint As Boolean = False
    Public pvIntTemp As Integer = 0
    Public FlagDecoInactif As Boolean = False
    Public promoDecoInactif As Boolean = False

    Public formatDate As String = "EN"

    '*** Variables de session *******
    'liste des dossiers
    Public vpFiltreTypeDossier As Integer = 0
    Public vpFiltreStatutDossier As Integer = 0
    ''' <summary>
    ''' Today is read once when the module initializes, so this year and month default stays fixed
    ''' for the rest of the run unless reassigned.
    ''' </summary>
    Public vpFiltreAnnee As Integer = Today.Year
    Public vpFiltreMois As Integer = Today.Month
    Public vpFiltreNoDossier As String = ""
    'Apercu dossier
    Public vpNofacture As String = ""
    Public vpNoBordereau As Integer = 0
    Public vpNoDossier As String = ""

    ''var Temps
    Public vpNoMatricule As String = 0
    Public vpidFonction As Integer = 0
    Public vpDteBordereau As Date
    Public vpHrDebut As String = 0
    Public vpHrFin As String = 0
    Public vpFerie As Boolean = False
    Public vpHreN As Decimal = 0
    Public vpHre30 As Decimal = 0
    Public vpHre60 As Decimal = 0
    Public vpHre100 As Decimal = 0
    Public vpHre60plus20 As Decimal = 0
    Public vpHre100plus20 As Decimal = 0

    '*** Variables de session *******
    'Rapport de delai
    Public vpDelaiDTNF As Integer = 2500
    Public vpDelaiDTpNF As Integer = 2500
    Public vpDelaiFNP As Integer = 35
    Public vpDelaiDTET As Integer = 300
    Public vpDelaiDTpET As Integer = 300
End Module
