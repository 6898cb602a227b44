Partial Public Class frmMonorec
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'Windows Form Designer generated code 
    Public Sub New()
        ' The base form has to exist before InitializeComponent creates and attaches controls to
        ' it.
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    'Il Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit Dispose, not during
        ' finalisation; the base Dispose runs in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form

#End Region

    ''' <summary>
    ''' Created while the instance is constructed, before the constructor body calls
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents ctlPrintMonorecResult As New ctlPrintMonorecResult()

    ' VARIABILI MASK 
    ' --------------
    Public Shared Currency As String = "EUR"  ' tipo di valuta (serve anche in Economics) 
    Public Shared Cost As Double = 0.0        ' Costo energia per self balance 
    Public Shared WorkHours As Double = 24    ' Ore funzionamento 

    ''' <summary>
    ''' Shared fields hold one value for every frmMonorec instance and outlive a closed form, so a
    ''' change made through one form is seen by all the others.
    ''' </summary>
    Public Shared RangeCalculation As Boolean = False
    Public Shared FLUID_PERC_DEHUMIDIFICATION As Double = 100 ' Percentuale di deumidificazione 

    Public Shared REYNOLDS_LIMIT As Integer = 2500            'Valore del valore di Reynolds limite
    Public Shared AIR_PRESSUREDROP_DEF_E1 As Double = 300     'Valori di default di pressure drop 
    Public Shared AIR_PRESSUREDROP_DEF_S1 As Double = 300

    ' La variabile Air_pressure_dec per il 3-way non la metto 
    'perche' tanto viene sempre richiesta 


    Public Shared LC_2 As Double = 34.9
    Public Shared LC_3 As Double = 50
    Public Shared LC_20 As Double = 66.09

    ''' <summary>
    ''' Unlike the Shared LC_ values above, the W1PC_ values belong to each instance, so every new
    ''' form starts again from 450.
    ''' </summary>
    Public W1PC_2 As Double = 450
    ''' <summary>
    ''' The exponent binds before the multiplication, so only the factor is squared: 450 × 1.79674 ≈
    ''' 808.5. Field initialisers run in declaration order and read W1PC_2 once, so W1PC_2 must stay
    ''' above them, and later changes to W1PC_2 do not update W1PC_3 or W1PC_20.
    ''' </summary>
    Public W1PC_3 As Double = W1PC_2 * 1.3404255319148934 ^ 2
    ''' <summary>
    ''' Same rule: 450 × 2.82526 ≈ 1271.4.
    ''' </summary>
    Public W1PC_20 As Double = W1PC_2 * 1.6808510638297873 ^ 2

    'Velocita' minima, standard e massima dell'aria
    Public W1_min As Double = 0.2
    Public W1_std As Double = 1.8
    Public W1_max As Double = 2.2

    'Lista delle sezioni d'aria E1
    Public E1___myCCC_array As New ArrayList()

    'Lista delle sezioni d'aria S1
    Public S1___myCCC_array As New ArrayList()

    'Valore limite nella SE di REYNOLDS
    Public SE___REYNOLDS_LIM As Double = 2300

    '#########################################
    'Variabili per Range_Calculation


    'Flag che indica se le variabili aus sono state calcolati per l'ultimo risultato prodotto
    Dim Range_Calculated_ForPrint As Boolean = False
    'Variabili aus

    '#########################################

    'Usato (alla prima apertura) per gestire 
    'la (eventuale) differente risoluzione del video
    Private loadedFormDpi As Boolean = False

End Class
