''' <summary>
''' Holds outdoor-air values in typed Double properties and computes them with the same steps as the
''' calculation in Cls_tabel. berekening takes pressure and temperature by value and the two
''' humidities by reference. It fills in the humidity given as zero from the other one, and returns
''' the wet-bulb value and ekj through its ByRef parameters. It then writes ekj, temp and ro into
''' obj_buiten rather than into this instance's own fields.
''' </summary>
Public Class cls_buiten 'berekening voor buitenlucht

    ''' <summary>
    ''' The backing fields are Double, so a property that has never been set reads as 0 rather than
    ''' Nothing.
    ''' </summary>
    Private m_temp As Double
    Private m_rel_vocht As Double
    Private m_abs_vocht As Double
    Private m_enthalpie As Double
    Private m_luchtdruk As Double
    Private m_hoogte As Double
    Private m_nbt As Double
    Private m_sm As Double
    Private m_dauwpunt As Double


    Public Property temp As Double
        Get
            Return m_temp
        End Get
        Set(value As Double)
            m_temp = value
        End Set
    End Property

    Public Property rel_vocht As Double
        Get
            Return m_rel_vocht
        End Get
        Set(value As Double)
            m_rel_vocht = value
        End Set
    End Property

    Public Property abs_vocht As Double
        Get
            Return m_abs_vocht
        End Get
        Set(value As Double)
            m_abs_vocht = value
        End Set
    End Property

    Public Property enthalpie As Double
        Get
            Return m_enthalpie
        End Get
        Set(value As Double)
            m_enthalpie = value
        End Set
    End Property

    Public Property luchtdruk As Double
        Get
            Return m_luchtdruk
        End Get
        Set(value As Double)
            m_luchtdruk = value
        End Set
    End Property

    Public Property hoogte As Double
        Get
            Return m_hoogte
        End Get
        Set(value As Double)
            m_hoogte = value
        End Set
    End Property

    ''' <summary>
    ''' ntb reads and writes the field m_nbt.
    ''' </summary>
    Public Property ntb As Double
        Get
            Return m_nbt
        End Get
        Set(value As Double)
            m_nbt = value
        End Set
    End Property

    Public Property sm As Double
        Get
            Return m_sm
        End Get
        Set(value As Double)
            m_sm = value
        End Set
    End Property

    Public Property dauwpunt As Double
        Get
            Return m_dauwpunt
        End Get
        Set(value As Double)
            m_dauwpunt = value
        End Set
    End Property

    ''' <summary>
    ''' Units follow the same contract as in Cls_tabel: av enters and leaves in per-thousand units,
    ''' ld is divided by 10 internally, and an rv of zero means rv is derived from av.
    ''' </summary>
    Public Sub berekening(ByVal ld As Double, ByVal temp As Double, ByRef rv As Double, ByRef av As Double, ByRef nbt As Double, ByRef ekj As Double) 'berekening van relatieve vocht en absolute vocht


        av = av / 1000

        ld = ld / 10

        Dim gs, v, tsk, onv, f, lnpd, kp1, kp2, enth As Double

        tsk = 273.15 / (273.15 + temp)
        v = 1 / tsk
        Dim xng As Double
        ' Below zero the second xng formula applies. For example, at temp = -10, tsk ≈ 1.038 and v
        ' ≈ 0.963, which give xng ≈ -0.585 and gs ≈ 0.26.
        If temp >= 0 Then
            xng = 10.79574 * (1 - tsk) - 5.028 * (Math.Log(v) / Math.Log(10.0#)) + 0.000150475 * (1 - 10 ^ (-8.2969 * (v - 1))) + 0.00042873 * (10 ^ (4.76955 * (1 - tsk)) - 1) - 0.213856 'berekening van xng
        ElseIf temp < 0 Then
            xng = -9.096851 * (tsk - 1) - 3.56654 * (Math.Log(tsk) / Math.Log(10.0#)) + 0.87682 * (1 - v) - 0.213856 'berekening van xng
        End If
        gs = 10 ^ (xng) 'berekeing van gs
        If rv = 0 Then 'controlle op de relatieve vocht
            pd = (ld) / ((1 + 18.016 / (av * 28.964))) 'berekening van pd ,de rv wordt niet aangegeven waardoor ze berekend wordt
            rv = pd / gs 'berekening van de relatieve luchtvochtigheid
        Else
            pd = gs * rv 'berekening van pd en av 
            av = 0.622 * pd / (ld - pd)
        End If
        kp1 = 1.006 + (temp / 200000) + ((temp ^ 2) / 7550000) 'berekening van kp1
        kp2 = 1.8584 + 0.00010875 * temp + (30.83 * 0.00000001) * (temp ^ 2) 'berekening van kp2
        f = kp1 * temp + 2500.8 * av + kp2 * av * temp
        ekj = 1 * temp + av * (2491 + 1.926 * temp) 'berekening van de ekj
        ' Only an rv of exactly 1 sets the wet-bulb result equal to temp. Otherwise the polynomial
        ' result is capped at temp.
        If (rv = 1) Then
            tn = temp ' berekening van de nbt
        Else
            tn = .580815 * (f - 9.439999) - 0.0041942 * (f - 9.439999) ^ 2 + 0.000016439 * (f - 9.439999) ^ 3 - 0.00000000526286 * (f - 9.439999) ^ 4
            If tn > temp Then
                tn = temp
            End If
        End If
        nbt = tn

        lnpd = Math.Log(gs * 10 * 0.02953 * rv) 'berekening van lnpd
        dp = (79.047 + 30.579 * lnpd + 1.8893 * lnpd ^ 2 - 32) / 1.8 'berekening van de dauwpunt
        ro = (1 + av) * 18.016 * ld / (8.3144 * (273.15 + temp) * (0.6220135340422593 + av)) 'berekening van de soortelijk massa

        enth = 219.6 * (1 + av) / ((((temp + 273.15) * (0.622 + av)))) 'berekening van enthalpie

        onv = 353.15 / (temp + 273.15) 'berekening van onv


        ' av returns to per-thousand units before the results are stored.
        av = av * 1000
        ' Results go to obj_buiten, not to this object's properties. ekj is stored as enthalpie
        ' and ro as sm, while nbt and dp are not stored there.
        obj_buiten.enthalpie = ekj
        obj_buiten.temp = temp
        obj_buiten.sm = ro


    End Sub
End Class
