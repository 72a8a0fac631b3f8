Option Strict Off
Option Explicit On

Partial Public Class dsSetup
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AfdelingListeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FakturaFastTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.FakturaFastTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaFastTekst' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.FakturaFastTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoudtogMailFolgeText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.KontoudtogMailFolgeTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoudtogMailFolgeText' in table 'AfdelingListe' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.KontoudtogMailFolgeTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RykkerTekst2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.RykkerTekst2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RykkerTekst2' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.RykkerTekst2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RykkerText1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.RykkerText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RykkerText1' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.RykkerText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoUdtogKunAfdeling() As Boolean
            Get
                Return CType(Me(Me.tableAfdelingListe.KontoUdtogKunAfdelingColumn),Boolean)
            End Get
            Set
                Me(Me.tableAfdelingListe.KontoUdtogKunAfdelingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoUdtogManederBagud() As Short
            Get
                Return CType(Me(Me.tableAfdelingListe.KontoUdtogManederBagudColumn),Short)
            End Get
            Set
                Me(Me.tableAfdelingListe.KontoUdtogManederBagudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoUdtogFastTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.KontoUdtogFastTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoUdtogFastTekst' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.KontoUdtogFastTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoUdtogTilgodeText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.KontoUdtogTilgodeTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoUdtogTilgodeText' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.KontoUdtogTilgodeTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoUdtogSkyldigText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.KontoUdtogSkyldigTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoUdtogSkyldigText' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.KontoUdtogSkyldigTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FakturaNummer() As Integer
            Get
                Return CType(Me(Me.tableAfdelingListe.FakturaNummerColumn),Integer)
            End Get
            Set
                Me(Me.tableAfdelingListe.FakturaNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MomsProcent() As Decimal
            Get
                Return CType(Me(Me.tableAfdelingListe.MomsProcentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAfdelingListe.MomsProcentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortoText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.PortoTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortoText' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.PortoTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortoKonto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.PortoKontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortoKonto' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.PortoKontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortoBeloeb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.PortoBeloebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortoBeloeb' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.PortoBeloebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoPortoBeloeb() As Boolean
            Get
                Return CType(Me(Me.tableAfdelingListe.AutoPortoBeloebColumn),Boolean)
            End Get
            Set
                Me(Me.tableAfdelingListe.AutoPortoBeloebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RykkerGebyrText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.RykkerGebyrTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RykkerGebyrText' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.RykkerGebyrTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RykkerGebyrKonto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.RykkerGebyrKontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RykkerGebyrKonto' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.RykkerGebyrKontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RykkerGebyrBeløb() As Decimal
            Get
                Return CType(Me(Me.tableAfdelingListe.RykkerGebyrBeløbColumn),Decimal)
            End Get
            Set
                Me(Me.tableAfdelingListe.RykkerGebyrBeløbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AktivtRegnskabID() As Integer
            Get
                Return CType(Me(Me.tableAfdelingListe.AktivtRegnskabIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAfdelingListe.AktivtRegnskabIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBetalerIdent() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.visBetalerIdentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visBetalerIdent' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.visBetalerIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerIdent() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.BetalerIdentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerIdent' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.BetalerIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VisCpr() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.VisCprColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisCpr' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.VisCprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PapirFaktura() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.PapirFakturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PapirFaktura' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.PapirFakturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrevHoved1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.BrevHoved1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrevHoved1' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.BrevHoved1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrevHoved2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.BrevHoved2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrevHoved2' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.BrevHoved2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrevHoved3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.BrevHoved3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrevHoved3' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.BrevHoved3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrevHoved4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.BrevHoved4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrevHoved4' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.BrevHoved4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TlfSted1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.TlfSted1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TlfSted1' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.TlfSted1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tlf1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.Tlf1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tlf1' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.Tlf1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TlfSted2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.TlfSted2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TlfSted2' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.TlfSted2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tlf2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.Tlf2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tlf2' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.Tlf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gebyr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.Gebyr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gebyr1' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.Gebyr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gebyr2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.Gebyr2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gebyr2' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.Gebyr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gebyr3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.Gebyr3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gebyr3' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.Gebyr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gebyr4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.Gebyr4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gebyr4' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.Gebyr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RykkerMailFolgeText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAfdelingListe.RykkerMailFolgeTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RykkerMailFolgeText' in table 'AfdelingListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAfdelingListe.RykkerMailFolgeTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAfdelingNavnNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.AfdelingNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAfdelingNavnNull()
            Me(Me.tableAfdelingListe.AfdelingNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvisBetalerIdentTekstNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.visBetalerIdentTekstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvisBetalerIdentTekstNull()
            Me(Me.tableAfdelingListe.visBetalerIdentTekstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvisBankInfoNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.visBankInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvisBankInfoNull()
            Me(Me.tableAfdelingListe.visBankInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvisBankInfoTekstNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.visBankInfoTekstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvisBankInfoTekstNull()
            Me(Me.tableAfdelingListe.visBankInfoTekstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBankNavnNull() As Boolean
            Return Me.IsNull(Me.tableAfdelingListe.BankNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBankNavnNull()
            Me(Me.tableAfdelingListe.BankNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
