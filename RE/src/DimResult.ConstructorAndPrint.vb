' A user control that keeps the operator, client, reference, file and code values of a report,
' each with its label text, plus a header and trailer string. The constructor calls
' InitializeComponent and then copies its arguments into public fields. When picPrint is clicked,
' picPrint_Click reads those fields and builds a DimPrint control on a new panel that covers this
' control. Because the fields are public and read at click time, any change made to them after
' construction shows up in the next DimPrint built.
Partial Public Class DimResult
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Condensante is only a default; the constructor always overwrites it with its currentTab
    ''' argument.
    ''' </summary>
    Public currentTab As frmMain.TAB = frmMain.TAB.Condensante

    ''' <summary>
    ''' Chooses the text handed to DimPrint: the editable txtText.Text when True, GetValues() when
    ''' False.
    ''' </summary>
    Public PermCanModify As Boolean = False
    Public txtOperator As String = ""
    Public txtClient As String = ""
    Public txtAttentionOF As String = ""
    Public txtYourRif As String = ""
    Public txtOurRif As String = ""
    Public txtFile As String = ""
    Public txtCode As String = ""

    Public lblOperator As String = ""
    Public lblClient As String = ""
    Public lblAttentionOF As String = ""
    Public lblYourRif As String = ""
    Public lblOurRif As String = ""
    Public lblFile As String = ""
    Public lblDate As String = ""
    Public lblCode As String = ""

    Public txtHeader As String = ""
    Public txtTrailer As String = ""

    Public CODE_DRAWING As String = ""
    Public fileStampaREC As String = ""

    Public list As New List(Of String)

    ''' <summary>
    ''' Arguments are matched by position, and many share the type String, so a swapped pair
    ''' compiles silently and shows the wrong value in print. The header and trailer arguments end
    ''' up in txtHeader and txtTrailer.
    ''' </summary>
    Public Sub New(ByVal txtOperator As String, ByVal txtClient As String, ByVal txtAttentionOf As String, ByVal txtYourRif As String, ByVal txtOurRif As String, ByVal txtFile As String, ByVal DRAWING As Integer, ByVal CODEDRAWING As String, ByVal lblOperator As String, ByVal lblClient As String, ByVal lblAttentionOf As String, ByVal lblYourRif As String, ByVal lblOurRif As String, ByVal lblFile As String, ByVal lblDate As String, ByVal mainForm As frmMain, ByVal PermCanModify As Boolean, ByVal fileStampaREC As String, ByVal currentTab As frmMain.TAB, ByVal txtCode As String, ByVal lblCode As String, ByVal header As String, ByVal trailer As String)

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
        Me.txtOperator = txtOperator
        Me.txtClient = txtClient
        Me.txtAttentionOF = txtAttentionOf
        Me.txtYourRif = txtYourRif
        Me.txtOurRif = txtOurRif
        Me.txtFile = txtFile

        Me.lblOperator = lblOperator
        Me.lblClient = lblClient
        Me.lblCode = lblCode
        Me.txtCode = txtCode
        Me.lblAttentionOF = lblAttentionOf
        Me.lblYourRif = lblYourRif
        Me.lblOurRif = lblOurRif
        Me.lblFile = lblFile
        Me.lblDate = lblDate

        Me.DRAWING = DRAWING
        Me.CODE_DRAWING = CODEDRAWING

        Me.mainForm = mainForm
        Me.PermCanModify = PermCanModify
        Me.fileStampaREC = fileStampaREC
        Me.currentTab = currentTab

        txtHeader = header
        txtTrailer = trailer

    End Sub

    Private Sub picPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPrint.Click
        RemovePrint()
        ' Each click replaces panelPrint and dimPrint with new instances built from the current
        ' field values.
        panelPrint = New Panel()
        ' The size is copied once, at click time, so the panel starts out exactly covering this
        ' control from its top-left corner.
        panelPrint.Size = Me.Size
        panelPrint.Location = New Point(0, 0)
        If (PermCanModify) Then
            ' The two branches differ only in the text argument. GetCurrentFluid is evaluated at
            ' click time for the stored tab.
            dimPrint = New DimPrint(txtOperator, txtClient, txtAttentionOF, txtYourRif, txtOurRif, txtFile, DRAWING, CODE_DRAWING, lblOperator, lblClient, lblAttentionOF, lblYourRif, lblOurRif, lblFile, lblDate, mainForm, PermCanModify, Me, txtText.Text, fileStampaREC, currentTab, txtCode, lblCode, txtHeader, txtTrailer, mainForm.GetCurrentFluid(currentTab))
        Else
            dimPrint = New DimPrint(txtOperator, txtClient, txtAttentionOF, txtYourRif, txtOurRif, txtFile, DRAWING, CODE_DRAWING, lblOperator, lblClient, lblAttentionOF, lblYourRif, lblOurRif, lblFile, lblDate, mainForm, PermCanModify, Me, GetValues(), fileStampaREC, currentTab, txtCode, lblCode, txtHeader, txtTrailer, mainForm.GetCurrentFluid(currentTab))
        End If
        dimPrint.Size = panelPrint.Size
        dimPrint.Location = New Point(0, 0)
        panelPrint.Controls.Add(dimPrint)
        Me.Controls.Add(panelPrint)
        ' Without BringToFront the new panel could sit behind controls already on this control.
        panelPrint.BringToFront()
    End Sub

    Private loadedFormDpi As Boolean = False
    Private loaded As Boolean = False
End Class
