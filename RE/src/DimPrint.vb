' Collects the heading data for a printout (operator, client, attention of, both references, file,
' date, header and trailer), sends it with the body to PrintFunctions, and stores the typed values
' in frmMain fields. The parameterless constructor marks the Monorec path, where SetTextToPrint
' supplies the body. The two long constructors fill the labels and boxes, and through the what
' field choose between a text body and an AuxPrint array. On Load the client, operator, attention,
' header and trailer boxes are refilled from frmMain, texts are localized from mainForm.ListBox4,
' and controls are laid out for the mode. OK saves, prints and tears the view down; Save fills
' frmMain's buffers without printing; Cancel tears the view down and keeps the typed values.
Imports System.Drawing.Printing
Imports System.Drawing

Public Class DimPrint
    ''' <summary>
    ''' Owning main form, which supplies the localized strings in ListBox4, the current fluid and
    ''' RemoveDimResult. It is Nothing after the parameterless constructor unless it is set from
    ''' outside. The text and values print paths need it.
    ''' </summary>
    Public mainForm As frmMain

    Public PermCanModify As Boolean = False

    ''' <summary>
    ''' The drawing number and CODE_DRAWING are handed unchanged to the print calls.
    ''' </summary>
    Public DRAWING As Integer
    Public CODE_DRAWING As String = ""

    ''' <summary>
    ''' When 1, the Save button does nothing and SAVE only removes the result view.
    ''' </summary>
    Public EASY As Integer

    Private textToPrint As String
    ''' <summary>
    ''' Result view this panel belongs to. SAVE copies its first 51 list entries, and both OK and
    ''' Cancel call its RemovePrint when it is set.
    ''' </summary>
    Private dimResult As DimResult
    Private fileStampaRec As String = ""
    Private values() As PrintFunctions.AuxPrint = Nothing
    ''' <summary>
    ''' Chooses the body for non-Monorec printing: TEXT uses textToPrint and VALUES uses the values
    ''' array. It defaults to VALUES, and the Monorec path ignores it.
    ''' </summary>
    Private what As ValueToPrint = ValueToPrint.VALUES

    ''' <summary>
    ''' Read only on Load outside the Monorec path. False hides header and trailer, shows lblBattery
    ''' and hides the Save button.
    ''' </summary>
    Public showHeaderTrailer As Boolean = True

    ''' <summary>
    ''' Tab passed to mainForm.GetCurrentFluid to pick the fluid for the printout.
    ''' </summary>
    Public currentTab As frmMain.TAB = frmMain.TAB.Condensante

    Public FromMonorec As Boolean = False

    Private fluid As Integer = -1

    ''' <summary>
    ''' Guards DpiLabel so it runs on the first Load only, even if Load fires again.
    ''' </summary>
    Private loadedFormDpi As Boolean = False

    ''' <summary>
    ''' Sets the body used by OK on the Monorec path and by SAVE. The parameterless constructor
    ''' leaves it Nothing.
    ''' </summary>
    Public Sub SetTextToPrint(ByVal s As String)
        textToPrint = s
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Parameterless construction is the Monorec path. picOK tests FromMonorec first, so what
        ' keeps its default without effect.
        FromMonorec = True

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Enum ValueToPrint
        TEXT = 0
        VALUES = 1
    End Enum

    ''' <summary>
    ''' Text-body constructor: fills all captions and boxes, stores the owners and sets what to
    ''' TEXT. On Load, the client, operator and attention boxes are replaced by frmMain values, and
    ''' so are header and trailer when that read succeeds.
    ''' </summary>
    Public Sub New(ByVal txtOperatorStr As String, ByVal txtClientStr As String, ByVal txtAttentionOfStr As String, ByVal txtYourRifStr As String, ByVal txtOurRifStr As String, ByVal txtFileStr As String, ByVal DRAWING As Integer, ByVal CODEDRAWING As String, ByVal lblOperatorStr As String, ByVal lblClientStr As String, ByVal lblAttentionOfStr As String, ByVal lblYourRifStr As String, ByVal lblOurRifStr As String, ByVal lblFileStr As String, ByVal lblDateStr As String, ByVal mainForm As frmMain, ByVal PermCanModify As Boolean, ByVal dimResult As DimResult, ByVal textToPrint As String, ByVal fileStampaREC As String, ByVal currTab As frmMain.TAB, ByVal txtCodeStr As String, ByVal lblCodeStr As String, ByVal header As String, ByVal trailer As String, ByVal fluid As Integer)
        InitializeComponent()

        Me.fluid = fluid

        lblAttentionOf.Text = lblAttentionOfStr
        lblClient.Text = lblClientStr
        lblDate.Text = lblDateStr
        lblFile.Text = lblFileStr
        lblOperator.Text = lblOperatorStr
        lblOurRif.Text = lblOurRifStr
        lblYourRif.Text = lblYourRifStr
        lblCode.Text = lblCodeStr
        txtCode.Text = txtCodeStr

        txtAttentionOf.Text = txtAttentionOfStr
        txtClient.Text = txtClientStr
        txtFile.Text = txtFileStr
        txtOperator.Text = txtOperatorStr
        txtOurRif.Text = txtOurRifStr
        txtYourRif.Text = txtYourRifStr
        txtHeader.Text = header
        txtTrailer.Text = trailer

        Me.mainForm = mainForm
        Me.dimResult = dimResult
        Me.textToPrint = textToPrint
        Me.PermCanModify = PermCanModify
        Me.DRAWING = DRAWING
        Me.CODE_DRAWING = CODEDRAWING
        Me.fileStampaRec = fileStampaREC

        what = ValueToPrint.TEXT

        currentTab = currTab

    End Sub

    ''' <summary>
    ''' Same as the text constructor, but it keeps an AuxPrint array as the body and sets what to
    ''' VALUES. textToPrint stays Nothing unless SetTextToPrint is called.
    ''' </summary>
    Public Sub New(ByVal txtOperatorStr As String, ByVal txtClientStr As String, ByVal txtAttentionOfStr As String, ByVal txtYourRifStr As String, ByVal txtOurRifStr As String, ByVal txtFileStr As String, ByVal DRAWING As Integer, ByVal CODEDRAWING As String, ByVal lblOperatorStr As String, ByVal lblClientStr As String, ByVal lblAttentionOfStr As String, ByVal lblYourRifStr As String, ByVal lblOurRifStr As String, ByVal lblFileStr As String, ByVal lblDateStr As String, ByVal mainForm As frmMain, ByVal PermCanModify As Boolean, ByVal dimResult As DimResult, ByVal values() As PrintFunctions.AuxPrint, ByVal fileStampaREC As String, ByVal currTab As frmMain.TAB, ByVal txtCodeStr As String, ByVal lblCodeStr As String, ByVal header As String, ByVal trailer As String, ByVal fluid As Integer)
        InitializeComponent()

        Me.fluid = fluid

        lblAttentionOf.Text = lblAttentionOfStr
        lblClient.Text = lblClientStr
        lblDate.Text = lblDateStr
        lblFile.Text = lblFileStr
        currentTab = currTab
        lblOperator.Text = lblOperatorStr
        lblOurRif.Text = lblOurRifStr
        lblYourRif.Text = lblYourRifStr
        lblCode.Text = lblCodeStr
        txtCode.Text = txtCodeStr

        txtAttentionOf.Text = txtAttentionOfStr
        txtClient.Text = txtClientStr
        txtFile.Text = txtFileStr
        txtOperator.Text = txtOperatorStr
        txtOurRif.Text = txtOurRifStr
        txtYourRif.Text = txtYourRifStr
        txtHeader.Text = header
        txtTrailer.Text = trailer

        Me.mainForm = mainForm
        Me.dimResult = dimResult
        Me.values = values
        Me.PermCanModify = PermCanModify
        Me.DRAWING = DRAWING
        Me.CODE_DRAWING = CODEDRAWING
        Me.fileStampaRec = fileStampaREC

        what = ValueToPrint.VALUES
    End Sub

    Private Sub DimPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The client, operator and attention last stored by picOK override what the constructor
        ' put in.
        txtClient.Text = frmMain.txt_Client
        txtOperator.Text = frmMain.txt_Operator
        txtAttentionOf.Text = frmMain.txt_AttentionOf

        ' Now is converted with the current culture. Every dot becomes a colon and the last three
        ' characters are cut, so a time shown as 14.30.45 ends as 14:30 when the seconds end the
        ' string.
        Dim nowStr As String = Now
        nowStr = nowStr.Replace(".", ":")
        nowStr = nowStr.Remove(nowStr.Length - 3, 3)
        txtDate.Text = nowStr

        Try
            ' Header and trailer are kept from the last OK or Cancel; if the read fails, the
            ' constructor values stay.
            txtTrailer.Text = frmMain.trailer__STAMPA__RE
            txtHeader.Text = frmMain.header__STAMPA__RE
        Catch ex As Exception
        End Try

        Try
            ' Tooltips and captions are read from ListBox4 at a fixed base plus the language
            ' index. An index out of range stops the block at that point and leaves the remaining
            ' designer texts.
            Dim i As Integer = frmMain.LANGUAGE__FILE
            Me.ToolTip1.SetToolTip(picSave, mainForm.ListBox4.Items(1670 + i))
            Me.ToolTip1.SetToolTip(picOK, mainForm.ListBox4.Items(1680 + i))
            Me.ToolTip1.SetToolTip(picCancel, mainForm.ListBox4.Items(1690 + i))
            lblHeader.Text = mainForm.ListBox4.Items(1700 + i)
            lblTrailer.Text = mainForm.ListBox4.Items(1710 + i)
        Catch ex As Exception
        End Try

        ' The Monorec layout aligns the five text boxes at x 135 with width 329 and moves the date
        ' caption and box into the right column.
        If FromMonorec Then
            txtOperator.Left = 135
            txtClient.Left = txtOperator.Left
            txtAttentionOf.Left = txtOperator.Left
            txtYourRif.Left = txtOperator.Left
            txtOurRif.Left = txtOperator.Left

            txtOperator.Width = 329
            txtClient.Width = txtOperator.Width
            txtAttentionOf.Width = txtOperator.Width
            txtYourRif.Width = txtOperator.Width
            txtOurRif.Width = txtOperator.Width

            lblDate.Left = 468
            lblFile.Left = lblDate.Left
            txtDate.Left = 513
            txtDate.Width = 95
        Else
            ' Compact layout without header and trailer: the fields move up, Save is hidden, and
            ' OK and Cancel move to the bottom.
            If Not showHeaderTrailer Then
                lblHeader.Visible = False
                lblTrailer.Visible = False
                txtHeader.Visible = False
                txtTrailer.Visible = False

                lblBattery.Visible = True

                lblOperator.Location = New Point(15, 136)
                txtOperator.Location = New Point(135, 132)
                lblDate.Location = New Point(468, 136)
                txtDate.Location = New Point(513, 132)
                lblClient.Location = New Point(15, 159)
                txtClient.Location = New Point(135, 155)
                lblFile.Location = New Point(468, 159)
                txtFile.Location = New Point(513, 159)
                lblAttentionOf.Location = New Point(15, 182)
                txtAttentionOf.Location = New Point(135, 178)
                lblYourRif.Location = New Point(15, 205)
                txtYourRif.Location = New Point(135, 201)
                lblOurRif.Location = New Point(15, 228)
                txtOurRif.Location = New Point(135, 224)


                picSave.Visible = False

                picOK.Location = New Point(233, 364)
                picCancel.Location = New Point(318, 364)

                ' Centers lblBattery horizontally: with a form width of 640 and a label width of
                ' 200 it lands at x 220. CInt rounds halves to even.
                lblBattery.Location = New Point(CInt((Me.Width - lblBattery.Width) / 2), 277)
            End If
        End If

        If loadedFormDpi Then
        Else
            loadedFormDpi = True
            DpiLabel(Me)
        End If

    End Sub

    Private Sub picCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCancel.Click
        ' On the Monorec path only the hosting container is hidden, and nothing is stored.
        If FromMonorec Then
            Me.Parent.Visible = False
        Else
            ' With a main form, the view is removed through dimResult when there is one, otherwise
            ' through mainForm. The typed values are then kept in frmMain, so header and trailer
            ' reappear on the next Load.
            If Not mainForm Is Nothing Then
                If Not dimResult Is Nothing Then
                    dimResult.RemovePrint()
                Else
                    mainForm.RemoveDimResult()
                End If
                Try
                    frmMain.operator__STAMPA__RE = txtOperator.Text
                    frmMain.client__STAMPA__RE = txtClient.Text
                    frmMain.attention_of__STAMPA__RE = txtAttentionOf.Text
                    frmMain.your_rif__STAMPA__RE = txtYourRif.Text
                    frmMain.our_rif__STAMPA__RE = txtOurRif.Text
                    frmMain.header__STAMPA__RE = txtHeader.Text
                    frmMain.trailer__STAMPA__RE = txtTrailer.Text
                Catch ex As Exception
                End Try
            Else
                ' Without a main form, the values are kept and the hosting form is closed.
                Try
                    frmMain.operator__STAMPA__RE = txtOperator.Text
                    frmMain.client__STAMPA__RE = txtClient.Text
                    frmMain.attention_of__STAMPA__RE = txtAttentionOf.Text
                    frmMain.your_rif__STAMPA__RE = txtYourRif.Text
                    frmMain.our_rif__STAMPA__RE = txtOurRif.Text
                    frmMain.header__STAMPA__RE = txtHeader.Text
                    frmMain.trailer__STAMPA__RE = txtTrailer.Text
                Catch ex As Exception
                End Try
                Me.ParentForm.Close()
            End If
        End If

    End Sub

    Private Sub picOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picOK.Click
        ' Snapshot of the boxes taken before SAVE runs; the text branch prints from it.
        Dim txtAttentionOfst As String = txtAttentionOf.Text
        Dim txtClientst As String = txtClient.Text
        Dim txtOperatorst As String = txtOperator.Text
        Dim txtYourRifst As String = txtYourRif.Text
        Dim txtOurRifst As String = txtOurRif.Text
        Dim txtHeaderst As String = txtHeader.Text
        Dim txtTrailerst As String = txtTrailer.Text

        Try
            ' Load reads these three back next time.
            frmMain.txt_AttentionOf = txtAttentionOfst
            frmMain.txt_Client = txtClientst
            frmMain.txt_Operator = txtOperatorst
        Catch ex As Exception
        End Try

        ' Writes the save buffers but keeps the view open. With EASY = 1 it removes the result
        ' view before the print runs.
        SAVE(False)
        ' Captions default to the on-screen labels and are replaced by the strings at the
        ' LANGUAGEb__FILE offsets. A failed lookup keeps the remaining on-screen captions.
        Dim lblClientst As String = lblClient.Text
        Dim lblOperatorst As String = lblOperator.Text
        Dim lblAttentionOfst As String = lblAttentionOf.Text
        Dim lblOurRifst As String = lblOurRif.Text
        Dim lblYourRifst As String = lblYourRif.Text
        Dim lblDatest As String = lblDate.Text
        Dim lblFilest As String = lblFile.Text

        Try
            Dim i As Integer = frmMain.LANGUAGEb__FILE
            lblClientst = mainForm.ListBox4.Items(1410 + i)
            lblOperatorst = mainForm.ListBox4.Items(1400 + i)
            lblAttentionOfst = mainForm.ListBox4.Items(1420 + i)
            lblOurRifst = mainForm.ListBox4.Items(1440 + i)
            lblYourRifst = mainForm.ListBox4.Items(1430 + i)
            lblDatest = mainForm.ListBox4.Items(1450 + i)
            lblFilest = mainForm.ListBox4.Items(1460 + i)
        Catch ex As Exception
        End Try

        Dim txtOperatorStr As String = ""
        Dim txtClientStr As String = ""
        Dim txtAttentionOfStr As String = ""
        Dim txtYourRifStr As String = ""
        Dim txtOurRifStr As String = ""
        Dim txtHeaderStr As String = ""
        Dim txtTrailerStr As String = ""

        ' The Monorec print gets fluid -1. The other two branches take the fluid of currentTab
        ' from mainForm, so they need mainForm set. The file field is sent as txtFile, a slash and
        ' frmMonorec.FILE_STAMPA_REC, so A1 and R2 give A1/R2.
        If FromMonorec Then
            PrintFunctions.MakePrintMonorec(txtHeader.Text, txtTrailer.Text, textToPrint, DRAWING, CODE_DRAWING, lblClientst, txtClient.Text, lblAttentionOfst, txtAttentionOf.Text, lblYourRifst, txtYourRif.Text, lblOurRifst, txtOurRif.Text, lblOperatorst, txtOperator.Text, lblDatest, txtDate.Text, lblFilest, txtFile.Text + "/" + frmMonorec.FILE_STAMPA_REC, -1)
            txtOperatorStr = txtOperator.Text
            txtClientStr = txtClient.Text
            txtAttentionOfStr = txtAttentionOf.Text
            txtYourRifStr = txtYourRif.Text
            txtOurRifStr = txtOurRif.Text
            txtHeaderStr = txtHeader.Text
            txtTrailerStr = txtTrailer.Text
        ElseIf what = ValueToPrint.TEXT Then
            PrintFunctions.MakePrint(txtHeader.Text, txtTrailer.Text, textToPrint, DRAWING, CODE_DRAWING, lblClientst, txtClientst, lblAttentionOfst, txtAttentionOfst, lblYourRifst, txtYourRifst, lblOurRifst, txtOurRifst, lblOperatorst, txtOperatorst, lblDatest, txtDate.Text, lblFilest, txtFile.Text + "/" + frmMonorec.FILE_STAMPA_REC, mainForm.GetCurrentFluid(currentTab))
            txtOperatorStr = txtOperatorst
            txtClientStr = txtClientst
            txtAttentionOfStr = txtAttentionOfst
            txtYourRifStr = txtYourRifst
            txtOurRifStr = txtOurRifst
            txtHeaderStr = txtHeaderst
            txtTrailerStr = txtTrailerst
        ElseIf what = ValueToPrint.VALUES Then
            PrintFunctions.MakePrint(txtHeader.Text, txtTrailer.Text, values, DRAWING, CODE_DRAWING, lblClientst, txtClient.Text, lblAttentionOfst, txtAttentionOf.Text, lblYourRifst, txtYourRif.Text, lblOurRifst, txtOurRif.Text, lblOperatorst, txtOperator.Text, lblDatest, txtDate.Text, lblFilest, txtFile.Text + "/" + frmMonorec.FILE_STAMPA_REC, mainForm.GetCurrentFluid(currentTab))
            txtOperatorStr = txtOperator.Text
            txtClientStr = txtClient.Text
            txtAttentionOfStr = txtAttentionOf.Text
            txtYourRifStr = txtYourRif.Text
            txtOurRifStr = txtOurRif.Text
            txtHeaderStr = txtHeader.Text
            txtTrailerStr = txtTrailer.Text
        End If

        ' Stores what was printed; header and trailer come back on the next Load.
        Try
            frmMain.operator__STAMPA__RE = txtOperatorStr
            frmMain.client__STAMPA__RE = txtClientStr
            frmMain.attention_of__STAMPA__RE = txtAttentionOfStr
            frmMain.your_rif__STAMPA__RE = txtYourRifStr
            frmMain.our_rif__STAMPA__RE = txtOurRifStr
            frmMain.header__STAMPA__RE = txtHeaderStr
            frmMain.trailer__STAMPA__RE = txtTrailerStr
        Catch ex As Exception
        End Try

        ' Unlike Cancel, RemoveDimResult runs even after dimResult.RemovePrint.
        If Not mainForm Is Nothing Then
            If Not dimResult Is Nothing Then
                dimResult.RemovePrint()
            End If
            mainForm.RemoveDimResult()
        Else
            ' Without a main form on the Monorec path, every ctlPrintMonorecResult on the parent
            ' form is hidden and the hosting container is taken off the form.
            If FromMonorec Then
                For Each c As Control In Me.ParentForm.Controls
                    If TypeOf c Is ctlPrintMonorecResult Then
                        c.Visible = False
                    End If
                Next
                Me.ParentForm.Controls.Remove(Me.Parent)
            Else
                Me.ParentForm.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' With EASY = 1 the Save button does nothing; otherwise SAVE stores the values and then
    ''' removes the result view.
    ''' </summary>
    Private Sub picSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSave.Click
        If EASY = 1 Then
        Else
            SAVE(True)
        End If
    End Sub

    Private Function SAVE(ByVal exitFromPrint As Boolean)
        ' Nothing happens on the Monorec path.
        If FromMonorec Then
        ElseIf EASY = 1 Then
            mainForm.RemoveDimResult()
        Else
            ' ListBox4 and dimResult are used outside any Try here, so a missing main form, result
            ' view or string entry raises to the caller.
            Dim i As Integer = frmMain.LANGUAGEb__FILE
            ' REprint__FILE holds the date and file lines, then the client, attention, your ref,
            ' our ref and operator lines, then a blank line and the body. Each line is a caption
            ' and a value separated by tabs.
            Dim tmp1 As String = mainForm.ListBox4.Items(1450 + i) & vbTab & vbTab & txtDate.Text & vbNewLine & mainForm.ListBox4.Items(1460 + i) & vbTab & vbTab & txtFile.Text
            Dim tmp2 As String = mainForm.ListBox4.Items(1410 + i) & vbTab & txtClient.Text & vbNewLine & mainForm.ListBox4.Items(1420 + i) & vbTab & txtAttentionOf.Text & vbNewLine & mainForm.ListBox4.Items(1430 + i) & vbTab & txtYourRif.Text & vbNewLine & mainForm.ListBox4.Items(1440 + i) & vbTab & txtOurRif.Text & vbNewLine & mainForm.ListBox4.Items(1400 + i) & vbTab & txtOperator.Text
            frmMain.REprint__FILE = tmp1 + vbNewLine + tmp2 + vbNewLine + vbNewLine + textToPrint

            ' ListBox2 gets 51 placeholders, indexes 0 to 50, and each is then overwritten with
            ' dimResult.list at the same index, so list needs at least 51 entries.
            mainForm.ListBox2.Items.Clear()
            Dim j As Integer = 0
            For j = 0 To 50
                mainForm.ListBox2.Items.Add("*")
            Next
            For j = 0 To 50
                mainForm.ListBox2.Items(j) = dimResult.list(j)
            Next
            ' Set to 1 once ListBox2 holds the result list.
            frmMain.SAVE__FILE = 1
            Try
                ' printList is rebuilt as seven tagged fields followed by one txt: entry per body
                ' piece.
                frmMain.printList.Clear()
                frmMain.printList.Add("op:" + txtOperator.Text)
                frmMain.printList.Add("cl:" + txtClient.Text)
                frmMain.printList.Add("at:" + txtAttentionOf.Text)
                frmMain.printList.Add("yo:" + txtYourRif.Text)
                frmMain.printList.Add("ou:" + txtOurRif.Text)
                frmMain.printList.Add("he:" + txtHeader.Text)
                frmMain.printList.Add("tr:" + txtTrailer.Text)
                ' Splitting on CR and LF separately leaves an empty piece inside every CRLF, so
                ' "a" CRLF "b" gives txt:a, txt: and txt:b. A Nothing body throws here, which
                ' leaves only the seven tagged entries.
                Dim lines() As String = textToPrint.Split(New Char() {ControlChars.Cr, ControlChars.Cr, ControlChars.Cr, ControlChars.Lf})
                Dim oneline As String = ""
                For Each line As String In lines
                    oneline = line
                    frmMain.printList.Add("txt:" + oneline)
                Next
            Catch ex As Exception
            End Try


            Try
                frmMain.operator__STAMPA__RE = txtOperator.Text
                frmMain.client__STAMPA__RE = txtClient.Text
                frmMain.attention_of__STAMPA__RE = txtAttentionOf.Text
                frmMain.your_rif__STAMPA__RE = txtYourRif.Text
                frmMain.our_rif__STAMPA__RE = txtOurRif.Text
                frmMain.header__STAMPA__RE = txtHeader.Text
                frmMain.trailer__STAMPA__RE = txtTrailer.Text
            Catch ex As Exception
            End Try

            ' Only the Save button asks to leave here; OK removes the view itself after printing.
            If exitFromPrint Then
                mainForm.RemoveDimResult()
            End If
        End If
    End Function

    ''' <summary>
    ''' Selects the whole text when a box gains focus, so typing replaces it. A sender that is not a
    ''' TextBox is ignored.
    ''' </summary>
    Private Sub txt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOperator.Enter, txtClient.Enter, txtAttentionOf.Enter, txtYourRif.Enter, txtOurRif.Enter, txtDate.Enter, txtHeader.Enter, txtTrailer.Enter
        Try
            Dim txt As TextBox = CType(sender, TextBox)
            txt.SelectAll()
        Catch ex As Exception
        End Try
    End Sub

End Class
