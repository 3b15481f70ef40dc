' Sets up the form when it loads. It sets SerialPort1's encoding, runs the four _DIZ routines,
' then runs each group's load routine followed by its hide routine. After that it hides the
' loading indicators and leaves only the HICI group's count control and group box active. Finally
' it marks HAFTAICI_BT OrangeRed and the other three buttons Green, loads names through
' ANONS_ISIM_YUKLEME, and locks TextB34.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    '********OPEN FORM***************************************************************************
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Encoding.Default is the platform's default encoding, so SerialPort1 stops using its
        ' ASCII default.
        SerialPort1.Encoding = System.Text.Encoding.Default

        '---------------HAFTA İÇİ
        HAFTAICI_DIZ()

        '----------------CUMA
        CUMA_DIZ()
        '----------------CUMARTESİ
        CUMARTESI_DIZ()
        '----------------PAZAR
        PAZAR_DIZ()


        HAFTA_ICI_YUKLEME()  '----------------HAFTA İÇİ
        HAFTAICI_GIZLE()
        CUMA_YUKLEME()   '----------------CUMA
        CUMA_GIZLE()
        CUMARTESI_YUKLEME()  '----------------CUMARTESİ
        CUMARTESI_GIZLE()
        PAZAR_YUKLEME()  '----------------PAZAR
        PAZAR_GIZLE()
        P_TATIL.Visible = False
        CT_TATIL.Visible = False
        YUKLENIYOR.Visible = False
        ProgressBar1.Visible = False

        ' Only the HICI count control starts enabled, to match the one group box shown below.
        HICI_ZIL_ADET.Enabled = True
        CUMA_ZIL_ADET.Enabled = False
        CMRTS_ZIL_ADET.Enabled = False
        PAZAR_ZIL_ADET.Enabled = False
        '---HOPLAMA PANELİ
        HICI_GROUPBOX.Visible = True
        CUMA_GROUPBOX.Visible = False
        CMRTS_GROUPBOX.Visible = False
        PAZAR_GROUPBOX.Visible = False
        HAFTAICI_BT.BackColor = Color.OrangeRed
        CUMA_BT.BackColor = Color.Green
        CUMARTESI_BT.BackColor = Color.Green
        PAZAR_BT.BackColor = Color.Green

        ANONS_ISIM_YUKLEME()


        TextB34.ReadOnly = True
    End Sub


End Class
