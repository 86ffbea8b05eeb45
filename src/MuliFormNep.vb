Imports MySqlConnector
Imports FlexCell

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MuliFormNep
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, and it keeps ticking while a modal
    ''' dialog's message loop runs. A Tick handler can therefore start while code that opened that
    ''' dialog is still using PrivivikConn or PrivivikRdr. It also blocks the window for as long as
    ''' any query it runs takes.
    ''' </summary>
    Friend WithEvents PrivivikTimer As System.Windows.Forms.Timer
    Friend WithEvents mcDepIntFastPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCommittee As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mmcBillPrnt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LstEng As System.Windows.Forms.ListBox
    Friend WithEvents LstNep As System.Windows.Forms.ListBox
    Friend WithEvents LstFont As System.Windows.Forms.ListBox
    Friend WithEvents SSMBilPrnt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOffice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcNepCal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcMembIDCard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcLetterRec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SsMColSheet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WholeSaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This name stands as it is; any Handles clause or reference must spell it exactly the same
    ''' way.
    ''' </summary>
    Friend WithEvents समनसवदरतToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SsmJournalVch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mmcJournalVch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mmcExpPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mmcIncPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcDepSavReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcRegulation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcReverse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcEleSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smcEleRate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smcElePenal As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This name stands as it is; any Handles clause or reference must spell it exactly the same
    ''' way.
    ''' </summary>
    Friend WithEvents करवरपरमणतगरनToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcMobilePost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mccCollPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcmForex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuInventory As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcInvSamanDarta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcInvPurchaseBill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcInvSalesBill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcInvStock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcInvPrvBill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmbFiscalYear As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This name stands as it is; any Handles clause or reference must spell it exactly the same
    ''' way.
    ''' </summary>
    Friend WithEvents फरमहउसToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Declared with Dim at class level, so this field and the next three are Private to the form.
    ''' They stay Nothing until assigned, so using them before a connection is created and opened
    ''' throws.
    ''' </summary>
    Dim PrivivikConn As MySqlConnection
    Dim PrivivikCmnd As MySqlCommand
    ''' <summary>
    ''' While this reader is open, MySqlConnector does not let PrivivikConn run any other command;
    ''' it throws until the reader is closed. Close or dispose the reader before reusing
    ''' PrivivikCmnd or starting another query on the same connection.
    ''' </summary>
    Dim PrivivikRdr As MySqlDataReader
    ''' <summary>
    ''' This command is separate from PrivivikCmnd. Which connection it runs on is set by its own
    ''' Connection property when it executes, not by its position next to the Privivik fields.
    ''' </summary>
    Dim mysc As MySqlCommand

    ''' <summary>
    ''' Public, so other forms can set this key. It holds Nothing until something assigns it.
    ''' </summary>
    Public ImgKey As String
    ''' <summary>
    ''' One Public declaration makes ConnStr, SupUser and SupPw all Strings. Being Public fields,
    ''' any code holding a reference to this form can read or overwrite them, and every later reader
    ''' sees the change.
    ''' </summary>
    Public ConnStr, SupUser, SupPw As String
End Class
