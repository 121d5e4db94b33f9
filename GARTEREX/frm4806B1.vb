Imports System.ComponentModel
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Compatibility
Imports System.Globalization.CultureInfo
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frm4806B1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Friend makes each of these fields visible to any code in the same assembly. WithEvents means
    ''' a handler declared with a Handles clause on one of these fields stays attached when the
    ''' field is later given a different control. Renaming a field therefore breaks every Handles
    ''' clause and every outside reference that uses the old name.
    ''' </summary>
    Friend WithEvents lblLine07 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblCol3 As System.Windows.Forms.Label
    Friend WithEvents lblCol4 As System.Windows.Forms.Label
    Friend WithEvents lblCol7 As System.Windows.Forms.Label
    Friend WithEvents lblCol6 As System.Windows.Forms.Label
    Friend WithEvents lblTotal2 As System.Windows.Forms.Label
    Friend WithEvents F4806B1_C1_L01 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C2_L01 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C2_L02 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C1_L02 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C2_L03 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C1_L03 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C2_L04 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C1_L04 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C2_L05 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C1_L05 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C2_L06 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C1_L06 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C2_L07 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C1_L07 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C2_L08 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C1_L08 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C2_L09 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C1_L09 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C2_L10 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C3_L01 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C4_L01 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C4_L02 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C3_L02 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C4_L03 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C3_L03 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C4_L04 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C3_L04 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C4_L05 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C3_L05 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C4_L06 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C3_L06 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C4_L07 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C3_L07 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C4_L08 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C3_L08 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C4_L09 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C3_L09 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C4_L10 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C3_L10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Column 5 is declared as one unbroken run from L01 to L10, unlike the interleaved pairs
    ''' around it. Its boxes are still independent controls, with nothing tying one line to the
    ''' next.
    ''' </summary>
    Friend WithEvents F4806B1_C5_L01 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C5_L02 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C5_L03 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C5_L04 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C5_L05 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C5_L06 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C5_L07 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C5_L08 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C5_L09 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C5_L10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Columns 6 and 7 return to interleaved pairs, C7 before C6 on each line from L01 to L10. Keep
    ''' the same C and L scheme for any new box added to these columns, so its name still tells its
    ''' position in the grid.
    ''' </summary>
    Friend WithEvents F4806B1_C6_L01 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C7_L01 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C7_L02 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C6_L02 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C7_L03 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C6_L03 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C7_L04 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C6_L04 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C7_L05 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C6_L05 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C7_L06 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C6_L06 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C7_L07 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C6_L07 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C7_L08 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C6_L08 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C7_L09 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C6_L09 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C7_L10 As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C6_L10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label17, Label18, Label21 and Label72 carry only numbered names. Nothing in the name ties
    ''' them to a column, a line or a part of the form. Work out their role from where they are used
    ''' before changing or removing them.
    ''' </summary>
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblCol0 through lblCol7 number their columns from 0, while the text-box columns are numbered
    ''' from C1. A label's number and a box column's number cannot be taken as the same without
    ''' checking the layout.
    ''' </summary>
    Friend WithEvents lblCol0 As System.Windows.Forms.Label
    Friend WithEvents lblCol1 As System.Windows.Forms.Label
    Friend WithEvents lblCol2 As System.Windows.Forms.Label
    Friend WithEvents lblCol5 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblLine01 to lblLine10 use the same two-digit suffix as the L part of the text-box names.
    ''' lblLine07 is declared further up, apart from the rest of the series.
    ''' </summary>
    Friend WithEvents lblLine01 As System.Windows.Forms.Label
    Friend WithEvents lblLine02 As System.Windows.Forms.Label
    Friend WithEvents lblLine03 As System.Windows.Forms.Label
    Friend WithEvents lblLine04 As System.Windows.Forms.Label
    Friend WithEvents lblLine05 As System.Windows.Forms.Label
    Friend WithEvents lblLine06 As System.Windows.Forms.Label
    Friend WithEvents lblLine08 As System.Windows.Forms.Label
    Friend WithEvents lblLine09 As System.Windows.Forms.Label
    Friend WithEvents lblLine10 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblPart1 and lblPart2 start two matching label sets, numbered 1 and 2. The A, B and C column
    ''' labels and lblTotal1 carry the 1 here, and the 2 set follows, with lblTotal2 declared
    ''' further up. Each label is a separate control, so editing one set leaves the other unchanged.
    ''' </summary>
    Friend WithEvents lblPart1 As System.Windows.Forms.Label
    Friend WithEvents lblPart2 As System.Windows.Forms.Label
    Friend WithEvents lblColA1 As System.Windows.Forms.Label
    Friend WithEvents lblColB1 As System.Windows.Forms.Label
    Friend WithEvents lblColC1 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblMonth is a single label field, with no numeric suffix, unlike the numbered monthly text
    ''' boxes declared below.
    ''' </summary>
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents lblColA2 As System.Windows.Forms.Label
    Friend WithEvents lblColB2 As System.Windows.Forms.Label
    Friend WithEvents lblColC2 As System.Windows.Forms.Label
    Friend WithEvents lblTotal1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each monthly series has twelve boxes with a two-digit suffix, 01 to 12, which lines up with
    ''' lblMonth01 to lblMonth12. TaxPaid, TaxWitheld and TaxDeposit each end in their own total
    ''' box.
    ''' </summary>
    Friend WithEvents TaxPaid01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TaxPaid02 through TaxPaid12 continue the series. Each is its own TextBox, so any sum over
    ''' the months has to read and convert each box's Text separately.
    ''' </summary>
    Friend WithEvents TaxPaid02 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid03 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid04 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid05 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid06 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid07 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid08 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid09 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid10 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid11 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid12 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TotalTaxPaid, TotalTaxWitheld and TotalTaxDeposit are separate controls from
    ''' TotalAmountPaid, TotalAmountWith and TotalAmountDeposit, so each one is written and read on
    ''' its own.
    ''' </summary>
    Friend WithEvents TotalTaxPaid As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Witheld spelling is part of the control name, so any reference to these boxes must use
    ''' it exactly as written.
    ''' </summary>
    Friend WithEvents TaxWitheld01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TaxWitheld02 to TaxWitheld06 continue the withheld series with the same two-digit suffix as
    ''' the TaxPaid boxes. A month's paid and withheld boxes are therefore matched by suffix, not by
    ''' position.
    ''' </summary>
    Friend WithEvents TaxWitheld02 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld03 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld04 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld05 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld06 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' components is a designer-style container, not a control. It is Private and not WithEvents,
    ''' so only this class, including its other partial parts, can reach it, and no Handles clause
    ''' can bind to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#End Region

#Region "Declarations"
    ''' <summary>
    ''' Nothing here sets DS, so it stays Nothing until assigned; read it only after it has been
    ''' filled.
    ''' </summary>
    Private DS As DataSet
#End Region

End Class
