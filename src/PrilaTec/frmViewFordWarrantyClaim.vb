Imports DevExpress.Utils
Imports TalvoTia
Imports DorleVo
Imports DmsManufacturerInterfaces
Imports DmsObjects
Imports Navigator.Core.Common
Imports Signable.Api.Common
Imports System.Xml.Serialization
Imports Stimulsoft.Report
Imports Calendar

Partial Public Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Being ReadOnly, _ClaimNo can be set only in its declaration or in a constructor of this
    ''' class; with no initializer it stays Nothing unless a constructor assigns it.
    ''' </summary>
    Private ReadOnly _ClaimNo As String
    ''' <summary>
    ''' _RepairNo is not ReadOnly, so it can change after construction; it starts at 0.
    ''' </summary>
    Private _RepairNo As Integer
    ''' <summary>
    ''' lNo/lrow, pNo/prow and mNo/mrow form three parallel Integer pairs, each starting at 0, so
    ''' code reading them cannot tell an unassigned pair from one explicitly set to zero.
    ''' </summary>
    Private lNo As Integer
    Private lrow As Integer
    Private pNo As Integer
    Private prow As Integer
    Private mNo As Integer
    Private mrow As Integer
    ''' <summary>
    ''' A class-level Dim is Private, so LabourSaved and PartsSaved have the same access as the
    ''' Private fields around them; both start False.
    ''' </summary>
    Dim LabourSaved As Boolean
    Dim PartsSaved As Boolean
    ''' <summary>
    ''' The three totals start at 0D, and Decimal keeps sums of values like 0.1D + 0.2D exact at
    ''' 0.3D, where Double would give 0.30000000000000004.
    ''' </summary>
    Private TotalLabourCost As Decimal
    Private TotalPartsCost As Decimal
    Private TotalMiscCost As Decimal
    ''' <summary>
    ''' As an IContainer it is also IDisposable, so disposing it disposes the components added to
    ''' it; it is Nothing until assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new object to a WithEvents field unhooks every Handles-bound handler from the
    ''' old object and hooks it to the new one, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents RegLabel As DorleVo.DmsLabel
    Friend WithEvents ChassisLabel As DorleVo.DmsLabel
    Friend WithEvents VehicleLabel As DorleVo.DmsLabel
    Friend WithEvents TotalLabourLabel As DorleVo.DmsLabel
    Friend WithEvents TotalPartsLabel As DorleVo.DmsLabel
    Friend WithEvents TotalClaimLabel As DorleVo.DmsLabel
    ''' <summary>
    ''' Comments is a NavTabControl, not a text box, so code must treat it as a tab control whatever
    ''' its name suggests.
    ''' </summary>
    Friend WithEvents Comments As DorleVo.NavTabControl
    ''' <summary>
    ''' The pages are DevExpress XtraTabPage instances, while almost every control on them is a
    ''' DorleVo type.
    ''' </summary>
    Friend WithEvents tabVehicle As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabClaim As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSubmission As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabPayments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents RegNoTextBox As DorleVo.DmsTextBox
    Friend WithEvents ChassisTextBox As DorleVo.DmsTextBox
    Friend WithEvents VehicleTextBox As DorleVo.DmsTextBox
    Friend WithEvents TotalLabourTextBox As DorleVo.DmsTextBox
    Friend WithEvents TotalPartsTextBox As DorleVo.DmsTextBox
    Friend WithEvents TotalClaimTextBox As DorleVo.DmsTextBox
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents rptPayments As DorleVo.DmsReport
    Friend WithEvents RepairTypeLookup As DorleVo.DmsLookup
    Friend WithEvents RepairTypeLabel As DorleVo.DmsLabel
    Friend WithEvents DealerLabel As DorleVo.DmsLabel
    Friend WithEvents DealerLookup As DorleVo.DmsLookup
    Friend WithEvents StatusLabel As DorleVo.DmsLabel
    Friend WithEvents ServiceAdvisorLabel As DorleVo.DmsLabel
    Friend WithEvents ServiceAdvisorLookup As DorleVo.DmsLookup
    Friend WithEvents UnitsLookup As DorleVo.DmsLookup
    Friend WithEvents UnitsLabel As DorleVo.DmsLabel
    Friend WithEvents InMileageTextBox As DorleVo.DmsTextBox
    Friend WithEvents InMileageLabel As DorleVo.DmsLabel
    ''' <summary>
    ''' VB names are case-insensitive, so TabLabour, TabParts and TabMisc would clash with any field
    ''' named tabLabour, tabParts or tabMisc in any part of this class.
    ''' </summary>
    Friend WithEvents TabLabour As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents StatusTextBox As DorleVo.DmsTextBox
    ''' <summary>
    ''' tblLabourCodes, tblMisc and tblParts are the three DmsTable fields; their lines have no link
    ''' to the lNo/pNo/mNo counters unless code elsewhere in the class makes one.
    ''' </summary>
    Friend WithEvents tblLabourCodes As DorleVo.DmsTable
    Friend WithEvents btnLabourCodeDelete As DorleVo.DmsButton
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents SaveLabourLineBtn As DorleVo.DmsButton
    Friend WithEvents AddLabourLineBtn As DorleVo.DmsButton
    Friend WithEvents SaveFordClaimBtn As DorleVo.DmsButton
    Friend WithEvents tblMisc As DorleVo.DmsTable
    Friend WithEvents TabParts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents SavePartLineButton As DorleVo.DmsButton
    Friend WithEvents DeletePartLineButton As DorleVo.DmsButton
    Friend WithEvents AddPartLineButton As DorleVo.DmsButton
    Friend WithEvents tblParts As DorleVo.DmsTable
    Friend WithEvents TabMisc As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabourAppealActionLabel As DorleVo.DmsLabel
    Friend WithEvents LabourTechLabel As DorleVo.DmsLabel
    Friend WithEvents LabourTechLookup As DorleVo.DmsLookup
    Friend WithEvents LabourRateLabel As DorleVo.DmsLabel
    Friend WithEvents LabourRateTextBox As DorleVo.DmsTextBox
    Friend WithEvents LabourHoursLabel As DorleVo.DmsLabel
    Friend WithEvents LabourHoursTextBox As DorleVo.DmsTextBox
    Friend WithEvents LabourCodeTextBox As DorleVo.DmsTextBox
    Friend WithEvents LabourCodeLabel As DorleVo.DmsLabel
    ''' <summary>
    ''' DmsButton1 keeps its generic name, so it is told apart from the named buttons only by that
    ''' exact identifier.
    ''' </summary>
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents OpHoursLabel As DorleVo.DmsLabel
    Friend WithEvents OpHoursTextBox As DorleVo.DmsTextBox
    Friend WithEvents SpecialUseTextBox As DorleVo.DmsTextBox
    Friend WithEvents SpecialUseLabel As DorleVo.DmsLabel
    ''' <summary>
    ''' The KOED, KOER, KOEC, BodyDTC, ChassisDTC and UndefDTC boxes carry suffixes 7 to 10, while
    ''' ReplacedDOT and ReplacementDOT run 1 to 7, so code that builds these names from a number
    ''' must use those exact ranges.
    ''' </summary>
    Friend WithEvents KOEDTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents KOEDTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents KOEDTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents KOEDTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents ReplacementDOTTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents ReplacementDOTTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents ReplacementDOTTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents ReplacementDOTTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents ReplacementDOTTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents ReplacementDOTTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents ReplacedDOTTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents ReplacedDOTTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents ReplacedDOTTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents ReplacedDOTTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents ReplacedDOTTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents ReplacedDOTTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents ReplacementDOTTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents ReplacedDOTTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel23 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel22 As DorleVo.DmsLabel
    ''' <summary>
    ''' DmsTextBox34 to DmsTextBox50 are seventeen generically named boxes, declared in descending
    ''' order, with no label fields tied to them here.
    ''' </summary>
    Friend WithEvents DmsTextBox50 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox49 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox48 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox47 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox46 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox45 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox44 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox43 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox42 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox41 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox40 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox39 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox38 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox37 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox36 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox35 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox34 As DorleVo.DmsTextBox
    Friend WithEvents UndefDTCTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents UndefDTCTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents UndefDTCTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents UndefDTCTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents ChassisDTCTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents ChassisDTCTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents ChassisDTCTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents ChassisDTCTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents BodyDTCTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents BodyDTCTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents BodyDTCTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents BodyDTCTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents KOERTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents KOERTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents KOERTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents KOERTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents KOECTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents KOECTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents KOECTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents KOECTextBox7 As DorleVo.DmsTextBox
    ''' <summary>
    ''' OpHoursCloseTextBox and OpHoursCloseLabel pair with OpHoursTextBox and OpHoursLabel by name
    ''' only; nothing in these declarations links their values.
    ''' </summary>
    Friend WithEvents OpHoursCloseTextBox As DorleVo.DmsTextBox
    Friend WithEvents OpHoursCloseLabel As DorleVo.DmsLabel
    Friend WithEvents PreDefRepCodeTextBox As DorleVo.DmsTextBox
    Friend WithEvents PreDefRepCodeLabel As DorleVo.DmsLabel
    ''' <summary>
    ''' CampaignOpCodeLabel is declared as a label with no matching text box field in this part of
    ''' the class.
    ''' </summary>
    Friend WithEvents CampaignOpCodeLabel As DorleVo.DmsLabel

End Class
