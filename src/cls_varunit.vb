' Stores the same state-point fields and runs the same berekening conversion as cls_unit, but with
' looser property rules. temp and luchtdruk are stored as given, with no clamping. A rend property
' with a default of 0.25 takes the place of kw and cop. berekening still ignores the stored
' fields, returns rv, av, wet bulb and enthalpy through its ByRef arguments, and writes the shared
' pd, tn, dp and ro.
Imports System.Math


Public Class cls_varunit


    Dim m_temp As Double
    Dim m_rel_vocht As Double
    Dim m_abs_vocht As Double
    Dim m_enthalpie As Double
    Dim m_status As String
    Dim m_waarde As Double
    Dim m_luchtdruk As Double
    Dim m_ntb As Double
    Dim m_condens As Double
    ''' <summary>
    ''' rend reads 0.25 until a caller assigns another value.
    ''' </summary>
    Dim m_rend As Double = 0.25
    Dim m_e_kw As Double
    Dim m_dauwpunt As Double

    

    Property temp() As Double
        Get
            Return Me.m_temp
        End Get
        Set(ByVal value As Double)

            ' No range is enforced here, so any Double is stored as-is.
            Me.m_temp = value
        End Set
    End Property


    Property rel_vocht() As Double
        Get
            Return Me.m_rel_vocht
        End Get
        Set(ByVal value As Double)
            Me.m_rel_vocht = value
        End Set
    End Property


    Property abs_vocht() As Double
        Get
            Return Me.m_abs_vocht
        End Get
        Set(ByVal value As Double)
            Me.m_abs_vocht = value
        End Set
    End Property


    Property enthalpie() As Double
        Get
            Return Me.m_enthalpie
        End Get
        Set(ByVal value As Double)
            Me.m_enthalpie = value
        End Set
    End Property


    Property status() As String
        Get
            Return Me.m_status
        End Get
        Set(ByVal value As String)
            Me.m_status = value
        End Set
    End Property


    Property waarde() As Double
        Get
            Return Me.m_waarde
        End Get
        Set(ByVal value As Double)
            Me.m_waarde = value
        End Set
    End Property


    Property luchtdruk() As Double
        Get
            Return Me.m_luchtdruk
        End Get
        Set(ByVal value As Double)
            ' Stored unclamped, unlike the cls_unit version, so values outside 750..1050 pass
            ' through.
            Me.m_luchtdruk = value
        End Set
    End Property


    Property ntb() As Double
        Get
            Return Me.m_ntb
        End Get
        Set(ByVal value As Double)
            Me.m_ntb = value
        End Set
    End Property


    Property condens() As Double
        Get
            Return Me.m_condens
        End Get
        Set(ByVal value As Double)
            Me.m_condens = value
        End Set
    End Property


    Property rend() As Double
        Get
            Return Me.m_rend
        End Get
        Set(ByVal value As Double)
            Me.m_rend = value
        End Set
    End Property


    Property e_kw() As Double
        Get
            Return Me.m_e_kw
        End Get
        Set(ByVal value As Double)
            Me.m_e_kw = value
        End Set
    End Property

    Property dauwpunt() As Double
        Get
            Return Me.m_dauwpunt
        End Get
        Set(ByVal value As Double)
            Me.m_dauwpunt = value
        End Set
    End Property

    ''' <summary>
    ''' On entry, ld is taken in millibar and av in grams per kg; av is returned in grams per kg. rv
    ''' = 0 means compute rv from av; any other rv is used to recompute av. The temp parameter
    ''' shadows the temp property.
    ''' </summary>
    Sub berekening(ByVal ld As Double, ByVal temp As Double, ByRef rv As Double, ByRef av As Double, ByRef nbt As Double, ByRef ekj As Double)

        Dim ln_pd As Double
        Dim gx As Double
        Dim ei_pd As Double
        Dim cp_s As Double
        Dim t_k As Double
        Dim cp As Double
        Dim V As Double
        Dim lambda As Double
        Dim sigma As Double
        Dim ro_lucht As Double
        Dim m_L As Double
        Dim var As Double


        av = av / 1000#       'gram per kg -> kg per kg
        ld = ld / 10          'Mbar -> kPa

        m_L = 273.15 / (273.15 + temp)
        t_k = 1 / m_L

        'temp ---> pd
        gx = temp
        If gx >= 0 Then             'water tov vloeistof
            ln_pd = 10.79574 * (1 - m_L) - 5.028 * (log(t_k) / log(10)) + 0.000150475 * (1 - 10 ^ (-8.2969 * (t_k - 1))) + 0.00042873 * (10 ^ (4.76955 * (1 - m_L)) - 1) - 0.213856
        ElseIf gx < 0 Then      'water tov vaste toestad
            ln_pd = -9.096851 * (m_L - 1) - 3.56654 * (log(m_L) / log(10)) + 0.87682 * (1 - t_k) - 0.213856
        End If
        ' At temp 0, ln_pd reduces to -0.213856, giving ei_pd of about 0.611.
        ei_pd = 10 ^ ln_pd

        'BEREKENING RV
        If rv = 0 Then                      ' berekening rv

            ' An av of 0 makes the Double division Infinity, so pd and rv become 0 without an
            ' error.
            pd = ld / (1 + 18.016 / (av * 28.964))
            rv = pd / ei_pd

        Else
            pd = ei_pd * rv
            ' With temp 0, ld 101.3 and rv 1, av is about 0.003774 here, and 3.77 after the final
            ' scaling.
            av = 0.622 * pd / (ld - pd)
        End If
        '***************************************************************
        cp_s = 1.006 + temp / 200000 + temp ^ 2 / 7550000            ' cp van lucht()

        cp = 1.8584 + 0.00010875 * temp + 3.0830000000000003E-07 * temp ^ 2

        V = cp_s * temp + 2500.8 * av + cp * av * temp                  'Entalpie

        ekj = 1 * temp + av * (2491 + 1.926 * temp)
        '***************************************************************

        var = rv

        ' Exact comparison: only rv of exactly 1 makes the wet bulb equal temp. Otherwise the
        ' polynomial result is capped at temp.
        Select Case var

            Case 1
                tn = temp
            Case Else
                'waarde van twb als functie van rv(rv=known variable)
                tn = 0.580815 * (V - 9.439999) - 0.0041942 * (V - 9.439999) ^ 2 + 0.000016439 * (V - 9.439999) ^ 3 - 5.2628600000000006E-09 * (V - 9.439999) ^ 4 ' natte bol in grafiek temp)
                If tn > temp Then
                    tn = temp
                End If
        End Select
        nbt = tn

        '************************************************************************
        lambda = log(ei_pd * 10 * 0.02953 * rv)

        'berekenen dauwpunt (dp)
        dp = (79.047 + 30.579 * lambda + 1.8893 * lambda ^ 2 - 32) / 1.8

        'berekenen dichtheid (ro)
        ro = (1 + av) * 18.016 * ld / (8.3144 * (273.15 + temp) * (0.6220135340422593 + av))

        'berekenen soort mas
        sigma = 219.6 * (1 + av) / ((temp + 273.15) * (0.622 + av))
        ro_lucht = 353.15 / (273.15 + temp)
        ' Must come after the density and dew-point lines, which use av in kg per kg.
        av = av * 1000  'kg -> gram per kg

    End Sub

End Class
