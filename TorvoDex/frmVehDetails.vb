' Declares the fields and controls of a Windows Forms dialog for one vehicle record. Its only
' logic is the VehID property, which reads and writes the lVehID field. The controls are Friend
' WithEvents fields, so any handler declared with a Handles clause on one of them attaches to
' whichever instance is assigned to that field. The private fields hold working data: a DataTable,
' a vehicle object, two numeric ids, a trade-in tag and a SQL string. Each starts at Nothing or
' zero until some member of the class assigns it, and because the class is Partial, its other
' declarations join this same type.
Imports CalvaLia.CommonProcedures
Imports CalvaLia.Utility
Imports TorvoDex.Rips.Defaults
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class frmVehDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as Nothing, so any row or column access must come after something assigns it; its
    ''' columns are whatever the assigning code builds or loads.
    ''' </summary>
    Private dtAccessories As DataTable
    ''' <summary>
    ''' Holds the CalvaLia.csVehicle instance for this form. It stays Nothing until some code
    ''' assigns it, so members used before that point must allow for Nothing.
    ''' </summary>
    Private cVeh As CalvaLia.csVehicle
    ''' <summary>
    ''' Backing field for VehID; as a Long it is 0 from construction until VehID is set, so 0 is
    ''' what readers see when no id has been given.
    ''' </summary>
    Private lVehID As Long
    ''' <summary>
    ''' Also a Long that starts at 0; nothing here ties it to lVehID, so it has to be assigned on
    ''' its own before its value means anything.
    ''' </summary>
    Private lVehImgID As Long
    ''' <summary>
    ''' Which trade-in ("Trade1" or "Trade2") the form was opened for, if any.
    ''' </summary>
    Private sIncoming As String
    ''' <summary>
    ''' A DateTimePicker always holds some date in Value, so an empty date cannot be told apart from
    ''' a real one by Value alone unless ShowCheckBox and Checked are used.
    ''' </summary>
    Friend WithEvents dtvdDateDue As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtvdExpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtvdDateIn As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtvdDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtvdDateTitleIn As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtvdDateFloored As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtvdPaymentDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtvdFloorDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtvdFloorDateDue As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtvdReconDatePaid As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' An UltraGrid shows rows from the data source assigned to it, so its columns follow that
    ''' source's schema rather than anything declared in this field.
    ''' </summary>
    Friend WithEvents ugAccessories As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' The currency editor keeps a numeric amount, while the dealer pack on the next line is a
    ''' plain TextBox whose Text has no numeric rule and must be parsed by any code that needs a
    ''' number.
    ''' </summary>
    Friend WithEvents txtvdVehicleCost As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtvdDealerpack As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The numeric editors (mileage in and the two warranty fields) take only numbers, whereas
    ''' txtvdMileageOut is a plain TextBox, so the two mileage readings come back as different types
    ''' and need different handling.
    ''' </summary>
    Friend WithEvents txtvdMileageIn As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtWarrantyParts1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtWarrantyLabor1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A ListView item shows a picture only when its ImageIndex or ImageKey points into an
    ''' ImageList assigned to the view, such as ilVehicle declared below.
    ''' </summary>
    Friend WithEvents lvThumbnails As System.Windows.Forms.ListView
    Friend WithEvents pbVehImage As System.Windows.Forms.PictureBox
    Friend WithEvents cmdImageDesc As System.Windows.Forms.Button
    Friend WithEvents cmdDeleteImage As System.Windows.Forms.Button
    Friend WithEvents cmdAddImage As System.Windows.Forms.Button
    Friend WithEvents ilVehicle As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Holds SQL text and is Nothing until assigned; as a form-wide field it is shared by every
    ''' member that builds a query in it, so one member's text stays visible to the next until
    ''' overwritten.
    ''' </summary>
    Private sSQL As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents npVehDetails As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' Hosts the UltraTabPageControl fields declared beside it and utpPictures;
    ''' UltraTabSharedControlsPage1 carries controls shown on every tab instead of on a single page.
    ''' </summary>
    Friend WithEvents utVehicle As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtvdVIN As System.Windows.Forms.TextBox
    Friend WithEvents txtvdYear As System.Windows.Forms.TextBox
    Friend WithEvents txtvdLicPlateNo As System.Windows.Forms.TextBox
    Friend WithEvents txtvdDriveTrain As System.Windows.Forms.TextBox
    Friend WithEvents txtvdEngine As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtvdROS As System.Windows.Forms.TextBox
    Friend WithEvents txtvdMileageOut As System.Windows.Forms.TextBox
    Friend WithEvents txtvdAge As System.Windows.Forms.TextBox
    Friend WithEvents cmdOpen As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    ''' <summary>
    ''' Each check box keeps its own Boolean Checked state, and nothing in these declarations links
    ''' the two to each other or to the mileage fields.
    ''' </summary>
    Friend WithEvents chkvdMileageExceeds As System.Windows.Forms.CheckBox
    Friend WithEvents chkvdNotActMileage As System.Windows.Forms.CheckBox
    Friend WithEvents txtvdIgnitionKeyNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtvdTires As System.Windows.Forms.TextBox
    Friend WithEvents txtvdLienContactPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtvdLienHolder As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtvdStockNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtvdTitleNumber As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cmdReconPrint As System.Windows.Forms.Button
    Friend WithEvents cmdReconDelete As System.Windows.Forms.Button
    Friend WithEvents cmdReconAdd As System.Windows.Forms.Button
    Friend WithEvents cmdReconEdit As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtvdReconCheckNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtvdReconInvNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Despite the lv prefix, this is an UltraGrid rather than a ListView, so code that touches it
    ''' works with grid rows and bands, not ListView items.
    ''' </summary>
    Friend WithEvents lvRecon As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents utpPictures As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' ShowDialog returns a DialogResult, and FileName only names a chosen picture when that result
    ''' is OK; on Cancel it should not be read as a selection.
    ''' </summary>
    Friend WithEvents ofdPicture As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' An option set can have no item chosen, so code reading its value for the buyer's guide
    ''' warranty must allow for the no-selection case.
    ''' </summary>
    Friend WithEvents osWarrantyBuyerGuide1 As Infragistics.Win.UltraWinEditors.UltraOptionSet

    ''' <summary>
    ''' Set only stores the id and Get only returns it, with no check, load or refresh, so any Long
    ''' including 0 or a negative is accepted; for example after VehID = 42, VehID returns 42, and
    ''' before any set it returns 0.
    ''' </summary>
    Public Property VehID() As Long
        Get
            Return lVehID
        End Get
        Set(ByVal Value As Long)
            lVehID = Value
        End Set
    End Property
End Class
