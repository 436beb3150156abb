' Stand-in for the DunaComputers.Fiscal.Razvigorec fiscal printer driver (a device, not to be had
' here): it accepts the calls that the sale, invoice, delivery-note and fiscal-report forms make and
' appends what it was told (port, receipt items, amounts, payment type) to fiscal.log beside the
' program, so a run can be read back. The namespace is doubled because the callers name it so.
Imports System.IO
Imports System.Globalization

Namespace DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec

    ''' <summary>One receipt line. A structure, as the callers fill one variable and add it for each
    ''' row, and one declared as Nothing is filled field by field.</summary>
    Public Structure Stavka
        Public Artikal As String
        Public Kolicina As Decimal
        Public Cena As Decimal
        Public DDV As clsRazvigorec.VATgroup
        Public MakedonskiProizvod As clsRazvigorec.MacedonianProduct
        Public MineralnoMaslo As clsRazvigorec.MineralOil
    End Structure

    Public Class clsRazvigorec

        ''' <summary>VAT groups; the callers name the same four groups in several ways.</summary>
        Public Enum VATgroup
            A = 1
            B = 2
            C = 3
            D = 4
            Opsta = A
            DDV_18 = A
            Grupa1 = A
            Sniza = B
            DDV_5 = B
            Grupa2 = B
            Nulta = C
            DDV_0 = C
            Grupa3 = C
            Grupa4 = D
        End Enum

        Public Enum MacedonianProduct
            No = 0
            Ne = No
            Nema = No
            NeMakedonski = No
            Yes = 1
            Da = Yes
            Ima = Yes
            Makedonski = Yes
        End Enum

        Public Enum MineralOil
            No = 0
            Ne = No
            Nema = No
            NeMinerno = No
        End Enum

        Public Enum PaymentType
            Cash = 0
            Gotovina = Cash
            Gotovinska = Cash
            Gotovinsko = Cash
            Kes = Cash
            Card = 1
            CekesnaSmetka = Card
        End Enum

        Private ReadOnly _port As Integer

        Public Sub New(ByVal comPort As Integer)
            _port = comPort
        End Sub

        Public Sub FiskalnaSmetka(ByVal stavki As Stavka(), ByVal plakanje As PaymentType, ByVal soIznos As Boolean, ByVal iznos As Decimal)
            Dim text As New List(Of String)
            text.Add(String.Format(CultureInfo.InvariantCulture, "FiskalnaSmetka payment={0} amountGiven={1} amount={2}", PaymentName(plakanje), soIznos, iznos))
            text.AddRange(Lines(stavki))
            Log(text)
        End Sub

        Public Sub StornaSmetka(ByVal stavki As Stavka(), ByVal plakanje As PaymentType)
            Dim text As New List(Of String)
            text.Add("StornaSmetka payment=" & PaymentName(plakanje))
            text.AddRange(Lines(stavki))
            Log(text)
        End Sub

        Public Sub CacheIn(ByVal iznos As Decimal, ByVal plakanje As PaymentType)
            Log({String.Format(CultureInfo.InvariantCulture, "CacheIn amount={0} payment={1}", iznos, PaymentName(plakanje))})
        End Sub

        Public Sub CacheOut(ByVal iznos As Decimal, ByVal plakanje As PaymentType)
            Log({String.Format(CultureInfo.InvariantCulture, "CacheOut amount={0} payment={1}", iznos, PaymentName(plakanje))})
        End Sub

        Public Sub Izvestaj_X(ByVal od As Date, ByVal [do] As Date)
            Log({"Izvestaj_X from=" & od.ToString("yyyy-MM-dd") & " to=" & [do].ToString("yyyy-MM-dd")})
        End Sub

        Public Sub Izvestaj_Periodicen(ByVal od As Date, ByVal [do] As Date)
            Log({"Izvestaj_Periodicen from=" & od.ToString("yyyy-MM-dd") & " to=" & [do].ToString("yyyy-MM-dd")})
        End Sub

        Private Shared Function Lines(ByVal stavki As Stavka()) As IEnumerable(Of String)
            Return stavki.Select(Function(s) String.Format(CultureInfo.InvariantCulture,
                "  item Artikal=""{0}"" Kolicina={1} Cena={2} DDV={3} MakedonskiProizvod={4} MineralnoMaslo={5}",
                s.Artikal, s.Kolicina, s.Cena, If(s.DDV = 0, "-", "ABCD".Substring(CInt(s.DDV) - 1, 1)),
                If(s.MakedonskiProizvod = MacedonianProduct.Yes, "Yes", "No"), If(s.MineralnoMaslo = MineralOil.No, "No", "Yes")))
        End Function

        Private Shared Function PaymentName(ByVal plakanje As PaymentType) As String
            Return If(plakanje = PaymentType.Card, "Card", "Cash")
        End Function

        Private Sub Log(ByVal text As IEnumerable(Of String))
            Dim head As String = Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & " Razvigorec port " & _port & " "
            File.AppendAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log"),
                                {head & text.First()}.Concat(text.Skip(1)))
        End Sub
    End Class

End Namespace
