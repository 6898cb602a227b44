' Stand-in for the maker's licensing control (RegistrationControl.RegistrationControl), written from
' the members REcalc uses. It always refuses: every licence flag is False, every string is "", a
' registration code entered here is refused and softwareRegisteredCallbackVar is never called.
Imports System.Drawing
Imports System.Windows.Forms

Namespace RegistrationControl

  Public Delegate Sub SoftwareRegisteredCallback()

  Public Class RegistrationControl
    Inherits UserControl

    Public softwareRegisteredCallbackVar As SoftwareRegisteredCallback
    Public lblRequestCode As New Label
    Private txtCode As New TextBox
    Private WithEvents btnRegister As New Button

    Public Sub New()
      Size = New Size(573, 379)
      Dim lblInfo As New Label With {.Text = "Send the request code below to obtain your registration code.", .Location = New Point(20, 30), .Size = New Size(530, 40)}
      lblRequestCode.Location = New Point(20, 80)
      lblRequestCode.Size = New Size(530, 30)
      lblRequestCode.Font = New Font(FontFamily.GenericMonospace, 14)
      lblRequestCode.Text = RequestCode()
      txtCode.Location = New Point(20, 140)
      txtCode.Size = New Size(400, 25)
      btnRegister.Text = "Register"
      btnRegister.Location = New Point(430, 138)
      Controls.AddRange(New Control() {lblInfo, lblRequestCode, txtCode, btnRegister})
    End Sub

    ' The code is made from this machine's name and user, so it stays the same on every start.
    Private Shared Function RequestCode() As String
      Dim hash As UInteger = 2166136261UI
      For Each c As Char In Environment.MachineName & "|" & Environment.UserName
        hash = CUInt((CULng(hash Xor AscW(c)) * 16777619UL) And &HFFFFFFFFUL)
      Next
      Return hash.ToString("X8").Insert(4, "-")
    End Function

    Private Sub btnRegister_Click(sender As Object, e As EventArgs) Handles btnRegister.Click
      Register(txtCode.Text)
    End Sub

    ''' <summary>Checks a registration code; no code is accepted here.</summary>
    Public Function Register(code As String) As Boolean
      MessageBox.Show("The registration code """ & code & """ is not valid.", "Registration", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Return False
    End Function

    Public ReadOnly Property IsRegistered As Boolean
      Get
        Return False
      End Get
    End Property

    Public ReadOnly Property REcalcPers As String = ""
    Public ReadOnly Property ZenreVanPers As String = ""
    Public ReadOnly Property REcalcPassword As String = ""
    Public ReadOnly Property REcoveryPassword As String = ""
    Public ReadOnly Property REcalcPricesPassword As String = ""
    Public ReadOnly Property RecalcCheckInput As Integer = 0
    Public ReadOnly Property REcalcTechOffice As Boolean = False
    Public ReadOnly Property ZenreVanTechOffice As Boolean = False
    Public ReadOnly Property REcalcAllTubesTypes As Boolean = False
    Public ReadOnly Property ZenreVanAllTubesTypes As Boolean = False
    Public ReadOnly Property REcalcAllFinsTypes As Boolean = False
    Public ReadOnly Property ZenreVanAllFinsTypes As Boolean = False
    Public ReadOnly Property REcalcEnableExperimentalFluids As Boolean = False
    Public ReadOnly Property REcalcEnableCO2 As Boolean = False
    Public ReadOnly Property REcalcEnableNH3 As Boolean = False
    Public ReadOnly Property REcalcAbove2000 As Boolean = False
    Public ReadOnly Property REcalcDraws As Boolean = False
    Public ReadOnly Property REcalcModPrint As Boolean = False
    Public ReadOnly Property ZenreVanModPrint As Boolean = False
    Public ReadOnly Property ZenreVanEnableS3512 As Boolean = False
    Public ReadOnly Property ZenreVanEnableS223 As Boolean = False
    Public ReadOnly Property ZenreVanEnableS227 As Boolean = False
    Public ReadOnly Property ZenreVanEnableL3510 As Boolean = False
    Public ReadOnly Property ZenreVanEnableL3012_0 As Boolean = False
    Public ReadOnly Property ZenreVanEnableS4016 As Boolean = False
    Public ReadOnly Property ZenreVanEnableS6016 As Boolean = False
    Public ReadOnly Property ZenreVanEnableL5016 As Boolean = False
    Public ReadOnly Property ZenreVanEnableS5016 As Boolean = False
    Public ReadOnly Property ZenreVanEnableS3516 As Boolean = False
    Public ReadOnly Property ZenreVanEnableL3516 As Boolean = False
    Public ReadOnly Property ZenreVanEnableMonorecAdvancedConf As Boolean = False
  End Class

End Namespace
