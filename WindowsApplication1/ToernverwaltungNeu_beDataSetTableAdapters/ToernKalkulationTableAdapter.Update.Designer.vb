Option Strict Off
Option Explicit On

Namespace ToernverwaltungNeu_beDataSetTableAdapters
    
    Partial Public Class ToernKalkulationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Toern As String, ByVal HinFlugNr As String, ByVal HinFlugDatum As Global.System.Nullable(Of Date), ByVal RueFlugNr As String, ByVal RueFlugDatum As Global.System.Nullable(Of Date), ByVal Flugpreis As Global.System.Nullable(Of Decimal), ByVal Autoanreisekosten As Global.System.Nullable(Of Decimal), ByVal Marinaanfahrt As Global.System.Nullable(Of Decimal), ByVal Marinarueckfahrt As Global.System.Nullable(Of Decimal), ByVal Einkaufstaxi As Global.System.Nullable(Of Decimal), ByVal Charterkosten As Global.System.Nullable(Of Decimal), ByVal Haftpflichtversicherung As Global.System.Nullable(Of Decimal), ByVal Unfallversicherung As Global.System.Nullable(Of Decimal), ByVal Rechtsschutzversicherung As Global.System.Nullable(Of Decimal), ByVal Beschlagnahmerisiko As Global.System.Nullable(Of Decimal), ByVal Kautionsversicherung As Global.System.Nullable(Of Decimal), ByVal Rücktrittsversicherung As Global.System.Nullable(Of Decimal), ByVal Treibstoff As Global.System.Nullable(Of Decimal), ByVal Bunkern As Global.System.Nullable(Of Decimal), ByVal Landmahlzeiten As Global.System.Nullable(Of Decimal), ByVal Marinakosten As Global.System.Nullable(Of Decimal), ByVal Crewanzahl As Global.System.Nullable(Of Integer), ByVal Bemerkung As String, ByVal Leihwagen As Global.System.Nullable(Of Decimal), ByVal SkipperVersicherung As Boolean, ByVal SkipperCharterkosten As Boolean, ByVal SkipperBordkassa As Boolean, ByVal Flughafen As String, ByVal Sonstigekosten As Global.System.Nullable(Of Decimal), ByVal Boot As String, ByVal Crewanteil As Global.System.Nullable(Of Decimal), ByVal BruttoChartVerAnteil As Global.System.Nullable(Of Decimal), ByVal NettoChartVerAnteil As Global.System.Nullable(Of Decimal), ByVal Rabatt1 As String, ByVal Rabatt2 As String, ByVal Aussenborder As Global.System.Nullable(Of Decimal), ByVal Permit As Global.System.Nullable(Of Decimal), ByVal Endreinigung As Global.System.Nullable(Of Decimal), ByVal Skipperverdienst As Global.System.Nullable(Of Decimal), ByVal Toernanfang As Global.System.Nullable(Of Date), ByVal Toernende As Global.System.Nullable(Of Date), ByVal Skipper As String, ByVal Route As String, ByVal Reserve1 As String, ByVal Reserve2 As String, ByVal Reserve3 As Global.System.Nullable(Of Decimal), ByVal Reserve4 As Global.System.Nullable(Of Decimal), ByVal Reserve5 As Global.System.Nullable(Of Decimal), ByVal Folgeschadenversicherung As Global.System.Nullable(Of Decimal), ByVal Stornoversicherung As Boolean, ByVal StornoPerz As String, ByVal IDToern As String, ByVal Original_ID As Integer, ByVal Original_Toern As String, ByVal Original_HinFlugNr As String, ByVal Original_HinFlugDatum As Global.System.Nullable(Of Date), ByVal Original_RueFlugNr As String, ByVal Original_RueFlugDatum As Global.System.Nullable(Of Date), ByVal Original_Flugpreis As Global.System.Nullable(Of Decimal), ByVal Original_Autoanreisekosten As Global.System.Nullable(Of Decimal), ByVal Original_Marinaanfahrt As Global.System.Nullable(Of Decimal), ByVal Original_Marinarueckfahrt As Global.System.Nullable(Of Decimal), ByVal Original_Einkaufstaxi As Global.System.Nullable(Of Decimal), ByVal Original_Charterkosten As Global.System.Nullable(Of Decimal), ByVal Original_Haftpflichtversicherung As Global.System.Nullable(Of Decimal), ByVal Original_Unfallversicherung As Global.System.Nullable(Of Decimal), ByVal Original_Rechtsschutzversicherung As Global.System.Nullable(Of Decimal), ByVal Original_Beschlagnahmerisiko As Global.System.Nullable(Of Decimal), ByVal Original_Kautionsversicherung As Global.System.Nullable(Of Decimal), ByVal Original_Rücktrittsversicherung As Global.System.Nullable(Of Decimal), ByVal Original_Treibstoff As Global.System.Nullable(Of Decimal), ByVal Original_Bunkern As Global.System.Nullable(Of Decimal), ByVal Original_Landmahlzeiten As Global.System.Nullable(Of Decimal), ByVal Original_Marinakosten As Global.System.Nullable(Of Decimal), ByVal Original_Crewanzahl As Global.System.Nullable(Of Integer), ByVal Original_Leihwagen As Global.System.Nullable(Of Decimal), ByVal Original_SkipperVersicherung As Boolean, ByVal Original_SkipperCharterkosten As Boolean, ByVal Original_SkipperBordkassa As Boolean, ByVal Original_Flughafen As String, ByVal Original_Sonstigekosten As Global.System.Nullable(Of Decimal), ByVal Original_Boot As String, ByVal Original_Crewanteil As Global.System.Nullable(Of Decimal), ByVal Original_BruttoChartVerAnteil As Global.System.Nullable(Of Decimal), ByVal Original_NettoChartVerAnteil As Global.System.Nullable(Of Decimal), ByVal Original_Rabatt1 As String, ByVal Original_Rabatt2 As String, ByVal Original_Aussenborder As Global.System.Nullable(Of Decimal), ByVal Original_Permit As Global.System.Nullable(Of Decimal), ByVal Original_Endreinigung As Global.System.Nullable(Of Decimal), ByVal Original_Skipperverdienst As Global.System.Nullable(Of Decimal), ByVal Original_Toernanfang As Global.System.Nullable(Of Date), ByVal Original_Toernende As Global.System.Nullable(Of Date), ByVal Original_Skipper As String, ByVal Original_Reserve1 As String, ByVal Original_Reserve2 As String, ByVal Original_Reserve3 As Global.System.Nullable(Of Decimal), ByVal Original_Reserve4 As Global.System.Nullable(Of Decimal), ByVal Original_Reserve5 As Global.System.Nullable(Of Decimal), ByVal Original_Folgeschadenversicherung As Global.System.Nullable(Of Decimal), ByVal Original_Stornoversicherung As Boolean, ByVal Original_StornoPerz As String, ByVal Original_IDToern As String) As Integer
            If (Toern Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Toern,String)
            End If
            If (HinFlugNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(HinFlugNr,String)
            End If
            If (HinFlugDatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(HinFlugDatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (RueFlugNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(RueFlugNr,String)
            End If
            If (RueFlugDatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(RueFlugDatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Flugpreis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Flugpreis.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Autoanreisekosten.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Autoanreisekosten.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Marinaanfahrt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Marinaanfahrt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Marinarueckfahrt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Marinarueckfahrt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Einkaufstaxi.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Einkaufstaxi.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Charterkosten.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Charterkosten.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Haftpflichtversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Haftpflichtversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Unfallversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Unfallversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Rechtsschutzversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Rechtsschutzversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Beschlagnahmerisiko.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Beschlagnahmerisiko.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Kautionsversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Kautionsversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Rücktrittsversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Rücktrittsversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Treibstoff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Treibstoff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Bunkern.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Bunkern.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Landmahlzeiten.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Landmahlzeiten.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Marinakosten.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Marinakosten.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Crewanzahl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Crewanzahl.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Bemerkung Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Bemerkung,String)
            End If
            If (Leihwagen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Leihwagen.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(SkipperVersicherung,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(SkipperCharterkosten,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(SkipperBordkassa,Boolean)
            If (Flughafen Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Flughafen,String)
            End If
            If (Sonstigekosten.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Sonstigekosten.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Boot Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Boot,String)
            End If
            If (Crewanteil.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Crewanteil.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BruttoChartVerAnteil.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(BruttoChartVerAnteil.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (NettoChartVerAnteil.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(NettoChartVerAnteil.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Rabatt1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Rabatt1,String)
            End If
            If (Rabatt2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Rabatt2,String)
            End If
            If (Aussenborder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Aussenborder.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Permit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Permit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Endreinigung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Endreinigung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Skipperverdienst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Skipperverdienst.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Toernanfang.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Toernanfang.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Toernende.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Toernende.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Skipper Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Skipper,String)
            End If
            If (Route Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Route,String)
            End If
            If (Reserve1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Reserve1,String)
            End If
            If (Reserve2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Reserve2,String)
            End If
            If (Reserve3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Reserve3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Reserve4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Reserve4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Reserve5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Reserve5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Folgeschadenversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Folgeschadenversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Stornoversicherung,Boolean)
            If (StornoPerz Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(StornoPerz,String)
            End If
            If (IDToern Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(IDToern,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_ID,Integer)
            If (Original_Toern Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Toern,String)
            End If
            If (Original_HinFlugNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_HinFlugNr,String)
            End If
            If (Original_HinFlugDatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_HinFlugDatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_RueFlugNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_RueFlugNr,String)
            End If
            If (Original_RueFlugDatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_RueFlugDatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_Flugpreis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Flugpreis.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_Autoanreisekosten.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Autoanreisekosten.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_Marinaanfahrt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Marinaanfahrt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_Marinarueckfahrt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Marinarueckfahrt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_Einkaufstaxi.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Einkaufstaxi.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_Charterkosten.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Charterkosten.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_Haftpflichtversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Haftpflichtversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_Unfallversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Unfallversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_Rechtsschutzversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Rechtsschutzversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_Beschlagnahmerisiko.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Beschlagnahmerisiko.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_Kautionsversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Kautionsversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_Rücktrittsversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Rücktrittsversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_Treibstoff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Treibstoff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_Bunkern.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Bunkern.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_Landmahlzeiten.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Landmahlzeiten.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_Marinakosten.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Marinakosten.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_Crewanzahl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Crewanzahl.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_Leihwagen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Leihwagen.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_SkipperVersicherung,Boolean)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_SkipperCharterkosten,Boolean)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_SkipperBordkassa,Boolean)
            If (Original_Flughafen Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Flughafen,String)
            End If
            If (Original_Sonstigekosten.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Sonstigekosten.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_Boot Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Boot,String)
            End If
            If (Original_Crewanteil.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Crewanteil.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_BruttoChartVerAnteil.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_BruttoChartVerAnteil.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_NettoChartVerAnteil.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_NettoChartVerAnteil.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_Rabatt1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Rabatt1,String)
            End If
            If (Original_Rabatt2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Rabatt2,String)
            End If
            If (Original_Aussenborder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Aussenborder.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_Permit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Permit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_Endreinigung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Endreinigung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_Skipperverdienst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Skipperverdienst.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_Toernanfang.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Toernanfang.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_Toernende.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Toernende.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_Skipper Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Skipper,String)
            End If
            If (Original_Reserve1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Reserve1,String)
            End If
            If (Original_Reserve2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Reserve2,String)
            End If
            If (Original_Reserve3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Reserve3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_Reserve4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Reserve4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_Reserve5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Reserve5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_Folgeschadenversicherung.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Folgeschadenversicherung.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Stornoversicherung,Boolean)
            If (Original_StornoPerz Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_StornoPerz,String)
            End If
            If (Original_IDToern Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_IDToern,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
