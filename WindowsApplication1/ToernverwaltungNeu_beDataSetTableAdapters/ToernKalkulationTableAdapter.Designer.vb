Namespace ToernverwaltungNeu_beDataSetTableAdapters
    
    Partial Public Class ToernKalkulationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Toern As String,  _
                    ByVal HinFlugNr As String,  _
                    ByVal HinFlugDatum As Global.System.Nullable(Of Date),  _
                    ByVal RueFlugNr As String,  _
                    ByVal RueFlugDatum As Global.System.Nullable(Of Date),  _
                    ByVal Flugpreis As Global.System.Nullable(Of Decimal),  _
                    ByVal Autoanreisekosten As Global.System.Nullable(Of Decimal),  _
                    ByVal Marinaanfahrt As Global.System.Nullable(Of Decimal),  _
                    ByVal Marinarueckfahrt As Global.System.Nullable(Of Decimal),  _
                    ByVal Einkaufstaxi As Global.System.Nullable(Of Decimal),  _
                    ByVal Charterkosten As Global.System.Nullable(Of Decimal),  _
                    ByVal Haftpflichtversicherung As Global.System.Nullable(Of Decimal),  _
                    ByVal Unfallversicherung As Global.System.Nullable(Of Decimal),  _
                    ByVal Rechtsschutzversicherung As Global.System.Nullable(Of Decimal),  _
                    ByVal Beschlagnahmerisiko As Global.System.Nullable(Of Decimal),  _
                    ByVal Kautionsversicherung As Global.System.Nullable(Of Decimal),  _
                    ByVal Rücktrittsversicherung As Global.System.Nullable(Of Decimal),  _
                    ByVal Treibstoff As Global.System.Nullable(Of Decimal),  _
                    ByVal Bunkern As Global.System.Nullable(Of Decimal),  _
                    ByVal Landmahlzeiten As Global.System.Nullable(Of Decimal),  _
                    ByVal Marinakosten As Global.System.Nullable(Of Decimal),  _
                    ByVal Crewanzahl As Global.System.Nullable(Of Integer),  _
                    ByVal Bemerkung As String,  _
                    ByVal Leihwagen As Global.System.Nullable(Of Decimal),  _
                    ByVal SkipperVersicherung As Boolean,  _
                    ByVal SkipperCharterkosten As Boolean,  _
                    ByVal SkipperBordkassa As Boolean,  _
                    ByVal Flughafen As String,  _
                    ByVal Sonstigekosten As Global.System.Nullable(Of Decimal),  _
                    ByVal Boot As String,  _
                    ByVal Crewanteil As Global.System.Nullable(Of Decimal),  _
                    ByVal BruttoChartVerAnteil As Global.System.Nullable(Of Decimal),  _
                    ByVal NettoChartVerAnteil As Global.System.Nullable(Of Decimal),  _
                    ByVal Rabatt1 As String,  _
                    ByVal Rabatt2 As String,  _
                    ByVal Aussenborder As Global.System.Nullable(Of Decimal),  _
                    ByVal Permit As Global.System.Nullable(Of Decimal),  _
                    ByVal Endreinigung As Global.System.Nullable(Of Decimal),  _
                    ByVal Skipperverdienst As Global.System.Nullable(Of Decimal),  _
                    ByVal Toernanfang As Global.System.Nullable(Of Date),  _
                    ByVal Toernende As Global.System.Nullable(Of Date),  _
                    ByVal Skipper As String,  _
                    ByVal Route As String,  _
                    ByVal Reserve1 As String,  _
                    ByVal Reserve2 As String,  _
                    ByVal Reserve3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Reserve4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Reserve5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Folgeschadenversicherung As Global.System.Nullable(Of Decimal),  _
                    ByVal Stornoversicherung As Boolean,  _
                    ByVal StornoPerz As String,  _
                    ByVal IDToern As String) As Integer
            If (Toern Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Toern,String)
            End If
            If (HinFlugNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(HinFlugNr,String)
            End If
            If (HinFlugDatum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(HinFlugDatum.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (RueFlugNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(RueFlugNr,String)
            End If
            If (RueFlugDatum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(RueFlugDatum.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Flugpreis.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Flugpreis.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Autoanreisekosten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Autoanreisekosten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Marinaanfahrt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Marinaanfahrt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Marinarueckfahrt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Marinarueckfahrt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Einkaufstaxi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Einkaufstaxi.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Charterkosten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Charterkosten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Haftpflichtversicherung.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Haftpflichtversicherung.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Unfallversicherung.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Unfallversicherung.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Rechtsschutzversicherung.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Rechtsschutzversicherung.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Beschlagnahmerisiko.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Beschlagnahmerisiko.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Kautionsversicherung.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Kautionsversicherung.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Rücktrittsversicherung.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Rücktrittsversicherung.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Treibstoff.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Treibstoff.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Bunkern.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Bunkern.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Landmahlzeiten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Landmahlzeiten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Marinakosten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Marinakosten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Crewanzahl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Crewanzahl.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Bemerkung Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Bemerkung,String)
            End If
            If (Leihwagen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Leihwagen.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(SkipperVersicherung,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(SkipperCharterkosten,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(SkipperBordkassa,Boolean)
            If (Flughafen Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Flughafen,String)
            End If
            If (Sonstigekosten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Sonstigekosten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Boot Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Boot,String)
            End If
            If (Crewanteil.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Crewanteil.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BruttoChartVerAnteil.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(BruttoChartVerAnteil.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (NettoChartVerAnteil.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(NettoChartVerAnteil.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Rabatt1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Rabatt1,String)
            End If
            If (Rabatt2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Rabatt2,String)
            End If
            If (Aussenborder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Aussenborder.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Permit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Permit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Endreinigung.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Endreinigung.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Skipperverdienst.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Skipperverdienst.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Toernanfang.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Toernanfang.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Toernende.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Toernende.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Skipper Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Skipper,String)
            End If
            If (Route Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Route,String)
            End If
            If (Reserve1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Reserve1,String)
            End If
            If (Reserve2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Reserve2,String)
            End If
            If (Reserve3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Reserve3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Reserve4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Reserve4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Reserve5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Reserve5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Folgeschadenversicherung.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Folgeschadenversicherung.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Stornoversicherung,Boolean)
            If (StornoPerz Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(StornoPerz,String)
            End If
            If (IDToern Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(IDToern,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
