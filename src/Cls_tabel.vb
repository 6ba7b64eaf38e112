''' <summary>
''' Holds one row of humid-air values as untyped properties and provides a calculation that derives
''' moist-air quantities from pressure, temperature and either form of humidity. The properties only
''' store values; none of them validates, converts or recalculates anything when set. berekening
''' takes pressure ld and temperature temp by value, and relative humidity rv and absolute humidity
''' av by reference. Whichever humidity is missing is derived from the other, then a wet-bulb value
''' and ekj are returned through nbt and ekj. Nothing in the class copies those results into its own
''' properties.
''' </summary>
Public Class Cls_tabel
    ''' <summary>
    ''' Every field in these three declarations is Object, because each As Object clause covers the
    ''' whole list, so each property accepts any value and returns Nothing until it is set.
    ''' </summary>
    Private m_N, m_Commentaar, m_Droge_bol, m_Natte_bol, m_Rel_vocht, m_Abs_vocht, m_delta_A, m_enthalpie, m_Voelbaar_Lucht As Object
    Private m_delta_E, m_Voelbaar_water, m_delta_W, m_delta_L, m_Latent_Waterdamp, m_Delta_WD, m_Dauwpunt, m_Dampspanning As Object
    Private m_Soort_Mas, m_Soort_Vol, m_Luchtdruk, m_Hoogte, m_X_pos, m_Y_pos As Object
    ''' <summary>
    ''' Properties without an As clause are typed Object, so callers have to convert values
    ''' themselves when they read them.
    ''' </summary>
    Public Property N()
        Get
            Return m_N
        End Get
        Set(value)
            m_N = value
        End Set
    End Property
    Public Property Commentaar()
        Get
            Return m_Commentaar
        End Get
        Set(value)
            m_Commentaar = value
        End Set
    End Property
    Public Property Droge_bol()
        Get
            Return m_Droge_bol
        End Get
        Set(value)
            m_Droge_bol = value
        End Set
    End Property
    Public Property Natte_bol()
        Get
            Return m_Natte_bol
        End Get
        Set(value)
            m_Natte_bol = value
        End Set
    End Property
    Public Property rel_vocht()
        Get
            Return m_Rel_vocht
        End Get
        Set(value)
            m_Rel_vocht = value
        End Set
    End Property
    Public Property Abs_vocht()
        Get
            Return m_Abs_vocht
        End Get
        Set(value)
            m_Abs_vocht = value
        End Set
    End Property
    Public Property Delta_A()
        Get
            Return m_delta_A
        End Get
        Set(value)
            m_delta_A = value
        End Set
    End Property
    Public Property Enthalpie()
        Get
            Return m_enthalpie
        End Get
        Set(value)
            m_enthalpie = value
        End Set
    End Property
    Public Property Delta_E()
        Get
            Return m_delta_E
        End Get
        Set(value)
            m_delta_E = value
        End Set
    End Property
    Public Property Voelbaar_Lucht()
        Get
            Return m_Voelbaar_Lucht
        End Get
        Set(value)
            m_Voelbaar_Lucht = value
        End Set
    End Property
    Public Property Delta_L()
        Get
            Return m_delta_L
        End Get
        Set(value)
            m_delta_L = value
        End Set
    End Property
    Public Property Voelbaar_Water()
        Get
            Return m_Voelbaar_water
        End Get
        Set(value)
            m_Voelbaar_water = value
        End Set
    End Property
    Public Property Delta_W()
        Get
            Return m_delta_W
        End Get
        Set(value)
            m_delta_W = value
        End Set
    End Property
    Public Property Latent_Waterdamp()
        Get
            Return m_Latent_Waterdamp
        End Get
        Set(value)
            m_Latent_Waterdamp = value
        End Set
    End Property
    Public Property Delta_WD()
        Get
            Return m_Delta_WD
        End Get
        Set(value)
            m_Delta_WD = value
        End Set
    End Property
    Public Property Dauwpunt()
        Get
            Return m_Dauwpunt
        End Get
        Set(value)
            m_Dauwpunt = value
        End Set
    End Property
    Public Property Dampspanning()
        Get
            Return m_Dampspanning
        End Get
        Set(value)
            m_Dampspanning = value
        End Set
    End Property
    Public Property Soort_Mas()
        Get
            Return m_Soort_Mas
        End Get
        Set(value)
            m_Soort_Mas = value
        End Set
    End Property
    Public Property Soort_Vol()
        Get
            Return m_Soort_Vol
        End Get
        Set(value)
            m_Soort_Vol = value
        End Set
    End Property
    Public Property Hoogte()
        Get
            Return m_Hoogte
        End Get
        Set(value)
            m_Hoogte = value
        End Set
    End Property
    Public Property luchtdruk()
        Get
            Return m_Luchtdruk
        End Get
        Set(value)
            m_Luchtdruk = value
        End Set
    End Property
    Public Property X_pos()
        Get
            Return m_X_pos
        End Get
        Set(value)
            m_X_pos = value
        End Set
    End Property
    Public Property Y_pos()
        Get
            Return m_Y_pos
        End Get
        Set(value)
            m_Y_pos = value
        End Set
    End Property
    ''' <summary>
    ''' ld and temp are ByVal, so the scaling of ld below stays local. rv, av, nbt and ekj are ByRef
    ''' and are overwritten for the caller, with av expected and returned in the same per-thousand
    ''' units.
    ''' </summary>
    Public Sub berekening(ByVal ld As Double, ByVal temp As Double, ByRef rv As Double, ByRef av As Double, ByRef nbt As Double, ByRef ekj As Double) 'berekening van relatieve vocht en absolute vocht

        ' Scales av down by 1000 for the formulas and multiplies it back at the end. For example,
        ' 1.88 becomes 0.00188 internally.
        av = av / 1000
        ' ld is divided by 10 so it can be compared with the saturation value gs in the same unit.
        ' For example, 1013 becomes 101.3.
        ld = ld / 10
        Dim gs, v As Double
        Dim tsk As Double
        Dim onv, f, lnpd, kp1, kp2, enth As Double

        ' tsk is 273.15/(273.15+temp) and v is its inverse, so at temp = 0 both are exactly 1.
        tsk = 273.15 / (273.15 + temp)
        v = 1 / tsk

        Dim xng As Double
        ' The exponent xng uses one formula at or above zero and another below zero. At temp = 0
        ' the first formula applies, every term but the constant vanishes, xng = -0.213856 and gs
        ' ≈ 0.611.
        If temp >= 0 Then
            xng = 10.79574 * (1 - tsk) - 5.028 * (Math.Log(v) / Math.Log(10.0#)) + 0.000150475 * (1 - 10 ^ (-8.2969 * (v - 1))) + 0.00042873 * (10 ^ (4.76955 * (1 - tsk)) - 1) - 0.213856 'berekening van xng
        ElseIf temp < 0 Then
            xng = -9.096851 * (tsk - 1) - 3.56654 * (Math.Log(tsk) / Math.Log(10.0#)) + 0.87682 * (1 - v) - 0.213856 'berekening van xng
        End If
        gs = 10 ^ (xng) 'berekeing van gs
        ' A relative humidity of exactly zero is treated as not given, so rv is derived from av.
        ' Any other rv derives av from rv, and the incoming av is discarded.
        If rv = 0 Then 'controlle op de relatieve vocht
            pd = (ld) / ((1 + 18.016 / (av * 28.964))) 'berekening van pd ,de rv wordt niet aangegeven waardoor ze berekend wordt
            rv = pd / gs 'berekening van de relatieve luchtvochtigheid
        Else
            ' Worked example with temp = 0, ld = 1013 and rv = 0.5: pd = 0.611*0.5 ≈ 0.3055, and
            ' av = 0.622*0.3055/(101.3-0.3055) ≈ 0.00188, which is returned as 1.88.
            pd = gs * rv 'berekening van pd en av 
            av = 0.622 * pd / (ld - pd)
        End If
        ' kp1 and kp2 are temperature-dependent coefficients that combine with av into f, which
        ' drives the wet-bulb polynomial below.
        kp1 = 1.006 + (temp / 200000) + ((temp ^ 2) / 7550000) 'berekening van kp1
        kp2 = 1.8584 + 0.00010875 * temp + (30.83 * 0.00000001) * (temp ^ 2) 'berekening van kp2
        f = kp1 * temp + 2500.8 * av + kp2 * av * temp
        ' Continuing the example, ekj = 0 + 0.00188*(2491 + 1.926*0) ≈ 4.69.
        ekj = 1 * temp + av * (2491 + 1.926 * temp) 'berekening van de ekj
        ' Only an rv of exactly 1, where pd equals gs, sets the wet-bulb result to temp directly.
        ' Every other rv uses the quartic in f - 9.439999, and the result is capped so it never
        ' exceeds temp.
        If (rv = 1) Then
            tn = temp ' berekening van de nbt
        Else
            tn = .580815 * (f - 9.439999) - 0.0041942 * (f - 9.439999) ^ 2 + 0.000016439 * (f - 9.439999) ^ 3 - 0.00000000526286 * (f - 9.439999) ^ 4
            If tn > temp Then
                tn = temp
            End If
        End If
        nbt = tn

        ' The dew point is a quadratic in the natural log of gs*rv after that value is scaled by
        ' 10*0.02953.
        lnpd = Math.Log(gs * 10 * 0.02953 * rv) 'berekening van lnpd
        dp = (79.047 + 30.579 * lnpd + 1.8893 * lnpd ^ 2 - 32) / 1.8 'berekening van de dauwpunt
        ro = (1 + av) * 18.016 * ld / (8.3144 * (273.15 + temp) * (0.6220135340422593 + av)) 'berekening van de soortelijk massa

        enth = 219.6 * (1 + av) / ((((temp + 273.15) * (0.622 + av)))) 'berekening van enthalpie

        onv = 353.15 / (temp + 273.15) 'berekening van onv


        ' av goes back to per-thousand units for the caller. In the rv = 0 branch this returns the
        ' value the caller passed in.
        av = av * 1000

    End Sub
End Class
