' Holds program-wide shared state as Friend fields, plus one function that names the running
' Windows version. Most fields come in parallel sets keyed by the suffixes vma, 5, 10, 21 and 42,
' each set having hours, minutes, seconds, totals, speeds, percentages and formatted strings. No
' field gets a value in this module except versionwindows, which getVersion fills, so every other
' field keeps its type's default until other code sets it.
Option Explicit On
Imports Microsoft.Win32
Module Module1


    Friend vitesse_actuelle_km_h As Single
    Friend vitesse_instantannee As Single
    Friend act2 As String
    Friend key As RegistryKey
    ''' <summary>
    ''' In a VB declaration list, one trailing As clause types every name before it, so both names
    ''' here are String.
    ''' </summary>
    Friend fichier_son, fichier_son_joue As String
    Friend temps As String
    ''' <summary>
    ''' All four names are Integer through the shared As clause.
    ''' </summary>
    Friend i, ij, vma, tmi As Integer
    Friend user, Pc, act As String
    Friend validation, vocal, vitesseaudio As Integer
    Friend temps_entre_plots_entier As Integer
    Friend distance_effectue, temps_entre_plots As Single
    Friend mesure As Single
    Friend strEncoded As String
    ''' <summary>
    ''' lngLetter alone is Long because it has its own As clause; the four names after it share As
    ''' String.
    ''' </summary>
    Friend lngLetter As Long, strchaine, ascii, sChaine, sEncoded As String
    Friend iC As Integer
    Friend strDecoded, DecodeASCII2, sDecoded As String
    Friend msg, title As String
    Friend style As MsgBoxStyle
    Friend reponse As MsgBoxResult
    Friend choix As Integer
    Friend versionwindows As String
    Friend test As Integer
    Friend fichier_participants As String
    Friend fichier_resultats As String
    'variables globales
    Friend rang_selection3, h_sec5, m_sec5, s_sec5, total_sec5 As Integer
    Friend minute5, vitesse5, pcentvma5 As Double
    Friend coefend5 As Double
    Friend h_sec10, m_sec10, s_sec10, total_sec10 As Integer
    Friend minute10, vitesse10, pcentvma10 As Double
    Friend coefend10 As Double
    Friend h_sec21, m_sec21, s_sec21, total_sec21 As Integer
    Friend minute21, vitesse21, pcentvma21 As Double
    Friend coefend21 As Double
    Friend h_sec42, m_sec42, s_sec42, total_sec42 As Integer
    Friend minute42, vitesse42, pcentvma42 As Double
    Friend coefend42 As Double
    Friend compteur As Integer
    Friend indice_m As Double
    'variables globales
    Friend rang_selection, v As Integer
    'variables globales


    Friend vmaimpression As Double
    Friend vitessekilovma As Double
    Friend vitessekilo5 As Double
    Friend vitessekilo10 As Double
    Friend vitessekilo21 As Double
    Friend vitessekilo42 As Double

    Friend vitessekilovmastr As String
    Friend vitessekilo5str As String
    Friend vitessekilo10str As String
    Friend vitessekilo21str As String
    Friend vitessekilo42str As String

    ''' <summary>
    ''' Each Double here has a String field of matching name declared below it.
    ''' </summary>
    Friend tps100mvitessekilovma As Double
    Friend tps100mvitessekilo5 As Double
    Friend tps100mvitessekilo10 As Double
    Friend tps100mvitessekilo21 As Double
    Friend tps100mvitessekilo42 As Double

    Friend tps100mvitessekilovmastr As String
    Friend tps100mvitessekilo5str As String
    Friend tps100mvitessekilo10str As String
    Friend tps100mvitessekilo21str As String
    Friend tps100mvitessekilo42str As String

    ''' <summary>
    ''' The sets of tps string fields differ per suffix: vma goes to 400, 5 to 500, 10 to 2000, 21
    ''' to 3000 and 42 to 5000.
    ''' </summary>
    Friend tps100vitvmastr As String
    Friend tps200vitvmastr As String
    Friend tps300vitvmastr As String
    Friend tps400vitvmastr As String


    Friend tps100vit5str As String
    Friend tps200vit5str As String
    Friend tps300vit5str As String
    Friend tps400vit5str As String
    Friend tps500vit5str As String

    Friend tps100vit10str As String
    Friend tps200vit10str As String
    Friend tps300vit10str As String
    Friend tps400vit10str As String
    Friend tps500vit10str As String
    Friend tps800vit10str As String
    Friend tps1000vit10str As String
    Friend tps1200vit10str As String
    Friend tps1500vit10str As String
    Friend tps2000vit10str As String

    Friend tps100vit21str As String
    Friend tps1000vit21str As String
    Friend tps1200vit21str As String
    Friend tps1500vit21str As String
    Friend tps2000vit21str As String
    Friend tps3000vit21str As String

    Friend tps100vit42str As String
    Friend tps1000vit42str As String
    Friend tps1500vit42str As String
    Friend tps2000vit42str As String
    Friend tps3000vit42str As String
    Friend tps4000vit42str As String
    Friend tps5000vit42str As String


    Friend mini5, mini10, mini21, mini42 As Integer

    ''' <summary>
    ''' Name of the running Windows version, kept in versionwindows. Windows XP is NT 5.1; any other
    ''' system gives the version string of Environment.OSVersion.
    ''' </summary>
    Function getVersion() As String
        With Environment.OSVersion
            versionwindows = .VersionString
            ' And evaluates all three tests, which is harmless here since none has side effects;
            ' for example version 5.1 on NT gives "Windows XP", while 6.1 keeps VersionString.
            If .Platform = PlatformID.Win32NT And .Version.Major = 5 And .Version.Minor = 1 Then versionwindows = "Windows XP"
        End With
        ' The value is both returned and left in the shared field, so readers of versionwindows
        ' see the last call's result, or Nothing before any call.
        Return versionwindows
    End Function

End Module
