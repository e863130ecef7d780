' Declares the main window: one partial form class that holds its designer controls, one instance
' of each settings panel, state flags about the loaded module, and a tweak object with two line-ID
' tables. The constructor only calls InitializeComponent. Dispose releases the component container
' and then the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the partial class bind to these controls through
    ''' Handles clauses. Each field is Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents treeMenu As System.Windows.Forms.TreeView
    Friend WithEvents btnSaveChanges As System.Windows.Forms.Button
    Friend WithEvents lblMainTitle As System.Windows.Forms.Label
    Friend WithEvents lblCurrentModule As System.Windows.Forms.Label
    Friend WithEvents btnLoadModuleVanilla As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnLoadModuleWarband As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'initialize panels
    Public panSettings As New ucSettings
    ''' <summary>
    ''' Field initializers create every panel once per form, before the constructor body runs, so
    ''' all panels exist before InitializeComponent. A class-level Dim is Private, so only
    ''' panSettings and panLog can be reached from outside the form.
    ''' </summary>
    Dim panCattle As New ucCattle
    Dim panArena As New ucArena
    Dim panPartySize As New ucPartySize
    Dim panVillageImprovements As New ucVillageImprovements
    Dim panQuestsVillage As New ucQuestsVillage
    Dim panFoodConsumption As New ucFoodConsumption
    Dim panEnemyLordEscapeCaptureRates As New ucEnemyLordEscapeCaptureRates
    Dim panQuestsMayor As New ucQuestsMayor
    Dim panPartySizeBandits As New ucPartySizeBandits
    Dim panTroopRecruitment As New ucTroopRecruitment
    Dim panPrisoners As New ucPrisoners
    Dim panFactionColors As New ucFactionColors
    Dim panAmmo As New ucAmmo
    Dim panTroopWages As New ucTroopWages
    Dim panReputationVillage As New ucReputationVillage
    Dim panReputationTown As New ucReputationTown
    Dim panReputationLady As New ucReputationLady
    Dim panReputationLord1 As New ucReputationLord
    Dim panReputationLord2 As New ucReputationLord2
    Dim panReputationLord3 As New ucReputationLord3
    Dim panTaxInefficiency As New ucTaxInefficiency
    Dim panFiefIncome As New ucFiefIncome
    Dim panAssigningFiefs As New ucAssigningFiefs
    Dim panMisc As New ucMisc
    Dim panQuestsLady As New ucQuestsLady
    Dim panQuestsLord As New ucQuestsLord
    Dim panRightToRule As New ucRightToRule
    Dim panSieges As New ucSieges
    Dim panBattleMapSize As New ucBattleMapSize
    Dim panHonorQuests As New ucHonorQuests
    Dim panHonorOther As New ucHonorOther
    Dim panMerchants As New ucMerchants
    Dim panBattlesContinue As New ucBattlesContinue
    Dim panSkills As New ucSkills
    Dim panBanditInfestations As New ucBanditInfestations
    Dim panImprovementEffects As New ucImprovementEffects
    Dim panRecruitPrisoners As New ucRecruitPrisoners
    Dim panAILords As New ucAILords
    Dim panReinforcements As New ucReinforcements
    Dim panProsperityVillage As New ucProsperityVillage
    Dim panProsperityGeneral As New ucProsperityGeneral
    Dim panHowFiefsAreAwarded As New ucHowFiefsAreAwarded
    Dim panTournamentFrequency As New ucTournamentFrequency
    Dim panBlank As New ucBlank

    ''' <summary>
    ''' panLog is Public, so code outside the form can reach the same log panel instance.
    ''' </summary>
    Dim panGettingStarted As New ucGettingStarted
    Public panLog As New ucLog

    'user control point
    Dim ucPoint As Point

    'module vars
    Public modulePath As String
    ''' <summary>
    ''' modulePath and moduleName stay Nothing until assigned, so check moduleLoaded before using
    ''' them.
    ''' </summary>
    Public moduleName As String
    Public moduleLoaded As Boolean = False
    Public backupSuccessful As Boolean = False
    Public continueSave As Boolean = False
    Public warbandModule As Boolean = False
    ''' <summary>
    ''' Unlike the other flags, which start False, this one starts True.
    ''' </summary>
    Public okToChangePlayerFactionColor As Boolean = True

    'tweak object for holding all tweak values
    Friend Tweaks As New Tweak
    ''' <summary>
    ''' LineIDsVanilla and LineIDsWarband are two separate instances, so changes made through one do
    ''' not show up in the other.
    ''' </summary>
    Dim LineIDsVanilla As New LineIDs
    Dim LineIDsWarband As New LineIDs

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing is True) and
            ' only if the container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
