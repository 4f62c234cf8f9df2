Namespace ToernverwaltungNeu_beDataSetTableAdapters
    
    Partial Public Class ToernnameTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal DatumVon As Global.System.Nullable(Of Date), ByVal DatumBis As Global.System.Nullable(Of Date), ByVal Ausgangsmarina As String, ByVal EndeMarina As String, ByVal Toernbezeichnung As String, ByVal smSegel As String, ByVal smMotor As String, ByVal smGesamt As String, ByVal Nachtfahrten As String, ByVal Nachtansteuerungen As String, ByVal Bordtage As String, ByVal ausserhalbFB2 As String, ByVal ausserhalbFB3 As String, ByVal Tornbericht As String, ByVal Bootsname As String, ByVal Skipper As String, ByVal letzterSegeltag As Boolean, ByVal Bemerkung As String, ByVal Bordkassa As String, ByVal Route As String, ByVal Logbuch As String, ByVal R1 As String, ByVal R2 As String, ByVal R3 As String, ByVal IDToern As String, ByVal Nachtfahrtvon1 As String, ByVal Nachtfahrtbis1 As String, ByVal Sm1 As String, ByVal NachtfDatumvon1 As Global.System.Nullable(Of Date), ByVal NachtZeitvon1 As String, ByVal NachtfDatumbis1 As Global.System.Nullable(Of Date), ByVal NachtZeitbis1 As String, ByVal NachtFahrtvon2 As String, ByVal NachtFahrtbis2 As String, ByVal SM2 As String, ByVal NachtDatumvon2 As Global.System.Nullable(Of Date), ByVal NachtZeitvon2 As String, ByVal NachtDatumbis2 As Global.System.Nullable(Of Date), ByVal NachtZeitbis2 As String, ByVal Std50Start As String, ByVal Std50Ziel As String, ByVal Std50SmGes As String, ByVal Std50smFB2 As String, ByVal Std50DatumStart As Global.System.Nullable(Of Date), ByVal Std50ZeitStart As String, ByVal Std50DatumZiel As Global.System.Nullable(Of Date), ByVal Std50ZeitZiel As String, ByVal GezHafen1 As String, ByVal GezDatum1 As Global.System.Nullable(Of Date), ByVal GezZeit1 As String, ByVal GezHafen2 As String, ByVal GezDatum2 As Global.System.Nullable(Of Date), ByVal GezZeit2 As String, ByVal FB4Start As String, ByVal FB4Ziel As String, ByVal FB4SmGes As String, ByVal FB4SmFb3 As String, ByVal FB4DatumStart As Global.System.Nullable(Of Date), ByVal FB4ZeitStart As String, ByVal FB4DatumZiel As Global.System.Nullable(Of Date), ByVal FB4ZeitZiel As String, ByVal Revier As String, ByVal VerbrauchproToern As Global.System.Nullable(Of Single)) As Integer
            If (DatumVon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DatumVon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DatumBis.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(DatumBis.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Ausgangsmarina Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Ausgangsmarina,String)
            End If
            If (EndeMarina Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(EndeMarina,String)
            End If
            If (Toernbezeichnung Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Toernbezeichnung,String)
            End If
            If (smSegel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(smSegel,String)
            End If
            If (smMotor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(smMotor,String)
            End If
            If (smGesamt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(smGesamt,String)
            End If
            If (Nachtfahrten Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Nachtfahrten,String)
            End If
            If (Nachtansteuerungen Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Nachtansteuerungen,String)
            End If
            If (Bordtage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Bordtage,String)
            End If
            If (ausserhalbFB2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ausserhalbFB2,String)
            End If
            If (ausserhalbFB3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ausserhalbFB3,String)
            End If
            If (Tornbericht Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Tornbericht,String)
            End If
            If (Bootsname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Bootsname,String)
            End If
            If (Skipper Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Skipper,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(letzterSegeltag,Boolean)
            If (Bemerkung Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Bemerkung,String)
            End If
            If (Bordkassa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Bordkassa,String)
            End If
            If (Route Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Route,String)
            End If
            If (Logbuch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Logbuch,String)
            End If
            If (R1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(R1,String)
            End If
            If (R2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(R2,String)
            End If
            If (R3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(R3,String)
            End If
            If (IDToern Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(IDToern,String)
            End If
            If (Nachtfahrtvon1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Nachtfahrtvon1,String)
            End If
            If (Nachtfahrtbis1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Nachtfahrtbis1,String)
            End If
            If (Sm1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Sm1,String)
            End If
            If (NachtfDatumvon1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(NachtfDatumvon1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (NachtZeitvon1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(NachtZeitvon1,String)
            End If
            If (NachtfDatumbis1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(NachtfDatumbis1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (NachtZeitbis1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(NachtZeitbis1,String)
            End If
            If (NachtFahrtvon2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(NachtFahrtvon2,String)
            End If
            If (NachtFahrtbis2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(NachtFahrtbis2,String)
            End If
            If (SM2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SM2,String)
            End If
            If (NachtDatumvon2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(NachtDatumvon2.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (NachtZeitvon2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(NachtZeitvon2,String)
            End If
            If (NachtDatumbis2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(NachtDatumbis2.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (NachtZeitbis2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(NachtZeitbis2,String)
            End If
            If (Std50Start Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Std50Start,String)
            End If
            If (Std50Ziel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Std50Ziel,String)
            End If
            If (Std50SmGes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Std50SmGes,String)
            End If
            If (Std50smFB2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Std50smFB2,String)
            End If
            If (Std50DatumStart.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Std50DatumStart.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Std50ZeitStart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Std50ZeitStart,String)
            End If
            If (Std50DatumZiel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Std50DatumZiel.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Std50ZeitZiel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Std50ZeitZiel,String)
            End If
            If (GezHafen1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(GezHafen1,String)
            End If
            If (GezDatum1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(GezDatum1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (GezZeit1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(GezZeit1,String)
            End If
            If (GezHafen2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(GezHafen2,String)
            End If
            If (GezDatum2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(GezDatum2.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (GezZeit2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(GezZeit2,String)
            End If
            If (FB4Start Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(FB4Start,String)
            End If
            If (FB4Ziel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(FB4Ziel,String)
            End If
            If (FB4SmGes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(FB4SmGes,String)
            End If
            If (FB4SmFb3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(FB4SmFb3,String)
            End If
            If (FB4DatumStart.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(FB4DatumStart.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (FB4ZeitStart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(FB4ZeitStart,String)
            End If
            If (FB4DatumZiel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(FB4DatumZiel.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (FB4ZeitZiel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(FB4ZeitZiel,String)
            End If
            If (Revier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Revier,String)
            End If
            If (VerbrauchproToern.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(VerbrauchproToern.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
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
