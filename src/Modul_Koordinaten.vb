' Converts points between Gauss-Krüger coordinates (X = Rechtswert, Y = Hochwert, in metres),
' integer pixel positions and geographic degrees. GK2Pixel and Pixel2GK apply a rotation plus
' uniform scale around one anchor pair. The inverse uses the reciprocal scale and the opposite
' angle, so the two undo each other up to pixel and cent rounding. GK2Geo and Geo2GK use ellipsoid
' series expansions. Their geographic PointF carries latitude in X and longitude in Y.
Imports System.Drawing
Module Modul_Koordinaten

    ''' <summary>
    ''' Anchor pair of the pixel transform: the Gauss-Krüger point (GKR_A, GKH_A) lands on pixel
    ''' (PX_A, PY_A), and both directions measure offsets from it.
    ''' </summary>
    Private Const GKR_A As Double = 2579958.39
    Private Const GKH_A As Double = 5915224.9
    Private Const PX_A As Double = 546
    Private Const PY_A As Double = 873

    Private Const GKR_B As Double = 3050528.87
    Private Const GKH_B As Double = 5408609.35
    Private Const PX_B As Double = 2510
    Private Const PY_B As Double = 873

    Public Function GK2Pixel(ByVal gkPoint As PointF) As System.Drawing.Point

        Dim PX As Integer, PY As Integer

        ' Offsets from the anchor are rotated and scaled, and CInt rounds to the nearest pixel.
        ' Example: a point 1000 m east of the anchor gives PX ≈ 546 + 0.004494·sin(1.5065)·1000 ≈
        ' 550.5 → 550 and PY ≈ 873 + 0.29 → 873.
        PX = CInt(PX_A + q_Pixel_GK() * Math.Sin(alpha_Pixel_GK()) * (gkPoint.X - GKR_A) + q_Pixel_GK() * Math.Cos(alpha_Pixel_GK()) * (gkPoint.Y - GKH_A))
        PY = CInt(PY_A + q_Pixel_GK() * Math.Cos(alpha_Pixel_GK()) * (gkPoint.X - GKR_A) - q_Pixel_GK() * Math.Sin(alpha_Pixel_GK()) * (gkPoint.Y - GKH_A))

        Dim RetPixel As Point
        RetPixel.X = PX
        RetPixel.Y = PY
        Return RetPixel

    End Function

    Public Function Pixel2GK(ByVal pixelPoint As Point) As PointF

        Dim Rechtswert As Double, Hochwert As Double
        ' With the reciprocal scale and negated angle, cos·dPx − sin·dPy returns exactly the
        ' original northing offset and the companion term the easting offset, so these lines
        ' invert GK2Pixel.
        Hochwert = (GKH_A + q_GK_pixel() * Math.Sin(alpha_GK_Pixel()) * (pixelPoint.Y - PY_A) + q_GK_pixel() * Math.Cos(alpha_GK_Pixel()) * (pixelPoint.X - PX_A))
        Rechtswert = (GKR_A + q_GK_pixel() * Math.Cos(alpha_GK_Pixel()) * (pixelPoint.Y - PY_A) - q_GK_pixel() * Math.Sin(alpha_GK_Pixel()) * (pixelPoint.X - PX_A))

        Dim RetGK As PointF
        ' CInt(x * 100) / 100 rounds to two decimals with banker's rounding on halves; CInt throws
        ' OverflowException once x * 100 leaves the Integer range.
        RetGK.Y = CInt(Hochwert * 100) / 100
        RetGK.X = CInt(Rechtswert * 100) / 100
        Return RetGK

    End Function

    ''' <summary>
    ''' This scale and q_Pixel_GK multiply to 1 and the two angles differ only in sign, which is
    ''' what makes Pixel2GK the inverse of GK2Pixel.
    ''' </summary>
    Private Function q_GK_pixel() As Double

        Return 222.51755270029432

    End Function

    Private Function alpha_GK_Pixel() As Double

        Return -1.5064578437763592

    End Function

    Private Function q_Pixel_GK() As Double

        Return 0.004494027495201179

    End Function

    Private Function alpha_Pixel_GK() As Double

        Return 1.506457843776359

    End Function

    Public Function GK2Geo(ByVal gkPoint As PointF) As PointF

        Dim c As Double, Aq2 As Double, Nq2 As Double, FBW2 As Double
        Dim phi As Double, m As Double, dl As Double, dphi As Double, FBW As Double
        Dim gkRechts As Single, gkHoch As Single, Rq2 As Double, L As Integer

        gkRechts = gkPoint.X
        gkHoch = gkPoint.Y
        Aq2 = 0.0067192188       ' Exzentrizität ² (ALQ2)
        Rq2 = 6398786.849        ' Äquatorradius (R)
        ' The leading million digit of the Rechtswert selects the meridian strip; subtracting it
        ' and the 500000 m offset leaves m, the signed distance from that strip's central
        ' meridian.
        L = Int(gkRechts / 1000000) ' nummer des Meridianstreifens
        m = gkRechts - L * 1000000 - 500000        ' rechtswert auf den längenstreifen bezogen

        FBW = gkHoch / 10000855.7646   'umrechnung der Meter in Winkel Phi
        FBW2 = FBW * FBW
        ' Polynomial in the scaled northing giving the footpoint latitude in arc seconds; the next
        ' line turns it into radians.
        c = 325632.08677 * FBW * ((((((0.00000562025 * FBW2 - 0.0000436398) * FBW2 + 0.00022976983) * FBW2 - 0.00113566119) * FBW2 + 0.00424914906) * FBW2 - 0.00831729565) * FBW2 + 1)
        c = c / 3600 / (180 / Math.PI)

        dl = Math.Cos(c)
        Nq2 = Aq2 * (dl * dl)
        ' Despite its name, phi holds the transverse radius of curvature at the footpoint
        ' latitude, and dphi = m / phi is the easting offset as an angle.
        phi = (Rq2 / Math.Sqrt(1 + Nq2))
        Dim tanPhi As Double = Math.Tan(c)
        dphi = m / phi
        'Geographischer Breitengrad und Längengrad

        Dim gclat As Double = c - dphi * dphi * tanPhi * (1 + Nq2) / 2 + dphi * dphi * dphi * dphi * tanPhi * (5 + 3 * tanPhi * tanPhi + 6 * Nq2 - 6 * Nq2 * tanPhi * tanPhi) / 24
        gclat = gclat * (180 / Math.PI)
        Dim gclon As Double = dphi - dphi * dphi * dphi * (1 + 2 * tanPhi * tanPhi + Nq2) / 6 + dphi * dphi * dphi * dphi * dphi * (1 + 28 * tanPhi * tanPhi + 24 * tanPhi * tanPhi * tanPhi * tanPhi) / 120
        ' The series result is divided by cos(footpoint latitude) and shifted by 3° per strip
        ' number. Example: Rechtswert 3500000 gives L = 3 and m = 0, so dphi = 0 and lon = 9°.
        Dim lon As Double = gclon * (180 / Math.PI) / dl + L * 3

        Dim RetGeo As PointF
        RetGeo.X = gclat
        RetGeo.Y = lon
        Return RetGeo

    End Function

    Public Function Geo2GK(ByVal geoPoint As PointF) As PointF

        Const beta1 As Double = 111120.61962
        Const beta2 As Double = 15988.63853
        Const beta3 As Double = 16.72995
        Const beta4 As Double = 0.02178
        Const beta5 As Double = 0.00003

        Dim gkr As Single, gkh As Single
        Dim mq2 As Single, rho As Single, es2 As Single, alpha As Single
        'geographische Breite und Länge
        Dim geoX As Single = geoPoint.X
        Dim geoY As Single = geoPoint.Y

        ' Strip number 2 is fixed, not derived from the longitude: the central meridian is 2·3 =
        ' 6° and the easting offset below is 2·1000000 + 500000.
        mq2 = 2
        rho = 57.29578
        es2 = 0.006719219
        alpha = 6398787.0

        Dim geom As Single, cosq2 As Single, cosn2 As Single, radiusL As Single, tanX As Single, dX As Single
        Dim a As Single
        'ellipsoidischer Meridian
        geom = geoX / rho

        cosq2 = CSng(Math.Cos(geom))
        cosn2 = es2 * cosq2 * cosq2
        'Querkrümmung
        radiusL = CSng(alpha / Math.Sqrt(1 + cosn2))

        tanX = CSng(Math.Sin(geom) / Math.Cos(geom))
        ' Longitude difference from the fixed central meridian. Example: longitude 6° gives dX =
        ' 0, so a = 0, the easting term vanishes and X comes out as 2500000.
        dX = geoY - mq2 * 3

        ' All intermediate values here are Single, so results carry only Single precision even
        ' though the beta constants are Double.
        a = cosq2 * dX / rho

        ' Entzerrung meridianstreifenbezogener Hochwerte y
        gkr = a * radiusL + a * a * a * radiusL * (1 - tanX * tanX + cosn2) / 6 + a * a * a * a * a * radiusL * (5 - 18 * tanX * tanX + tanX * tanX * tanX * tanX) / 120

        '	entzerrung meridianstreifenbezogener Rechtswerte x
        gkh = CSng(beta1 * geoX - beta2 * Math.Sin(2 * geom) + beta3 * Math.Sin(4 * geom) - beta4 * Math.Sin(6 * geom) + beta5 * Math.Sin(8 * geom))

        'Rückgabe der Koordinaten
        Dim RetGK As PointF
        'Index mo beigefügt = Meridianstreifen
        RetGK.X = gkr + mq2 * 1000000 + 500000

        'Hochwertvergrößerung
        RetGK.Y = gkh + a * a * tanX * radiusL / 2 + a * a * a * a * tanX * radiusL * (5 - tanX * tanX + 9 * cosn2) / 24
        Return RetGK

    End Function

End Module
