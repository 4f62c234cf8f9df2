Option Strict Off
Option Explicit On

Namespace ToernverwaltungNeu_beDataSetTableAdapters
    
    Partial Public Class BootTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Bootname As String,  _
                    ByVal Marke As String,  _
                    ByVal Schiffstyp As String,  _
                    ByVal Kielart As String,  _
                    ByVal Schiffsnummer As String,  _
                    ByVal Durchfahrtshoehe As String,  _
                    ByVal Länge As String,  _
                    ByVal Breite As String,  _
                    ByVal Verdrängung As String,  _
                    ByVal Tiefgang As String,  _
                    ByVal Großsegel As String,  _
                    ByVal Vorsegel As String,  _
                    ByVal Wassertank As Global.System.Nullable(Of Integer),  _
                    ByVal Dieseltank As Global.System.Nullable(Of Integer),  _
                    ByVal Starterbatterie As Global.System.Nullable(Of Integer),  _
                    ByVal Servicebatterie As Global.System.Nullable(Of Integer),  _
                    ByVal Kabinenanzahl As Global.System.Nullable(Of Integer),  _
                    ByVal Kojenanzahl As Global.System.Nullable(Of Integer),  _
                    ByVal Nassraeumeanzahl As Global.System.Nullable(Of Integer),  _
                    ByVal Motor As Global.System.Nullable(Of Integer),  _
                    ByVal Kaution As Global.System.Nullable(Of Decimal),  _
                    ByVal Bild As String,  _
                    ByVal Charterfirma As String,  _
                    ByVal Bemerkung As String,  _
                    ByVal MMSI As String,  _
                    ByVal Grosssegelart As String,  _
                    ByVal Baujahr As Global.System.Nullable(Of Integer),  _
                    ByVal Marinaort As String,  _
                    ByVal Marina As String,  _
                    ByVal Ansprechsperson As String,  _
                    ByVal Mobile As String,  _
                    ByVal Radar As Boolean,  _
                    ByVal Bugstrahlruder As Boolean,  _
                    ByVal Clubnachlas As Boolean,  _
                    ByVal Heizung As Boolean,  _
                    ByVal Klimaanlage As Boolean,  _
                    ByVal R1 As String,  _
                    ByVal R2 As String,  _
                    ByVal R3 As String,  _
                    ByVal Motoryacht As Boolean,  _
                    ByVal Segelyacht As Boolean,  _
                    ByVal VerbrauchLiterproSm As Global.System.Nullable(Of Single),  _
                    ByVal Reinigung As Global.System.Nullable(Of Decimal),  _
                    ByVal Bettzeug As Global.System.Nullable(Of Decimal),  _
                    ByVal Aussenborder As Global.System.Nullable(Of Decimal),  _
                    ByVal Gas As Global.System.Nullable(Of Decimal),  _
                    ByVal Spinaker As Global.System.Nullable(Of Decimal),  _
                    ByVal Permit As Global.System.Nullable(Of Decimal),  _
                    ByVal Marinakosten As Global.System.Nullable(Of Decimal),  _
                    ByVal SonstigeKosten As Global.System.Nullable(Of Decimal),  _
                    ByVal Inverter As Global.System.Nullable(Of Decimal),  _
                    ByVal WiFi As Global.System.Nullable(Of Decimal)) As Integer
            If (Bootname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Bootname,String)
            End If
            If (Marke Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Marke,String)
            End If
            If (Schiffstyp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Schiffstyp,String)
            End If
            If (Kielart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Kielart,String)
            End If
            If (Schiffsnummer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Schiffsnummer,String)
            End If
            If (Durchfahrtshoehe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Durchfahrtshoehe,String)
            End If
            If (Länge Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Länge,String)
            End If
            If (Breite Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Breite,String)
            End If
            If (Verdrängung Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Verdrängung,String)
            End If
            If (Tiefgang Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Tiefgang,String)
            End If
            If (Großsegel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Großsegel,String)
            End If
            If (Vorsegel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Vorsegel,String)
            End If
            If (Wassertank.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Wassertank.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Dieseltank.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Dieseltank.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Starterbatterie.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Starterbatterie.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Servicebatterie.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Servicebatterie.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Kabinenanzahl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Kabinenanzahl.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Kojenanzahl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Kojenanzahl.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Nassraeumeanzahl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Nassraeumeanzahl.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Motor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Motor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Kaution.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Kaution.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Bild Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Bild,String)
            End If
            If (Charterfirma Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Charterfirma,String)
            End If
            If (Bemerkung Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Bemerkung,String)
            End If
            If (MMSI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(MMSI,String)
            End If
            If (Grosssegelart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Grosssegelart,String)
            End If
            If (Baujahr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Baujahr.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Marinaort Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Marinaort,String)
            End If
            If (Marina Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Marina,String)
            End If
            If (Ansprechsperson Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Ansprechsperson,String)
            End If
            If (Mobile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Mobile,String)
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Radar,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Bugstrahlruder,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Clubnachlas,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Heizung,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Klimaanlage,Boolean)
            If (R1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(R1,String)
            End If
            If (R2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(R2,String)
            End If
            If (R3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(R3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Motoryacht,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Segelyacht,Boolean)
            If (VerbrauchLiterproSm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(VerbrauchLiterproSm.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Reinigung.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Reinigung.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Bettzeug.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Bettzeug.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Aussenborder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Aussenborder.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Gas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Gas.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Spinaker.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Spinaker.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Permit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Permit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Marinakosten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Marinakosten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (SonstigeKosten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(SonstigeKosten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Inverter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Inverter.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (WiFi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(WiFi.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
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
