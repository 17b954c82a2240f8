Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class ContribuablesListDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContribuablesListRow)

        Private columnIF_Num As Global.System.Data.DataColumn

        Private columnType As Global.System.Data.DataColumn

        Private columnRaisonSociale As Global.System.Data.DataColumn

        Private columnNom As Global.System.Data.DataColumn

        Private columnPrenom As Global.System.Data.DataColumn

        Private columnAdresse As Global.System.Data.DataColumn

        Private columnVille As Global.System.Data.DataColumn

        Private columnICE_Num As Global.System.Data.DataColumn

        Private columnRC_Num As Global.System.Data.DataColumn

        Private columnRC_Ville As Global.System.Data.DataColumn

        Private columnCNSS_Num As Global.System.Data.DataColumn

        Private columnTP_Num As Global.System.Data.DataColumn

        Private columnCIN_Num As Global.System.Data.DataColumn

        Private columnCDS_Num As Global.System.Data.DataColumn

        Private columnActivite As Global.System.Data.DataColumn

        Private columnTelephone As Global.System.Data.DataColumn

        Private columnFax As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnDateCreation As Global.System.Data.DataColumn

        Private columnLogin As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnRepertoire As Global.System.Data.DataColumn

        Private columnRegimeTVA As Global.System.Data.DataColumn

        Private columnPeriociteTVA As Global.System.Data.DataColumn

        Private columnExerciceDebut As Global.System.Data.DataColumn

        Private columnExerciceFin As Global.System.Data.DataColumn

        Private columnCommune As Global.System.Data.DataColumn

        Private columnID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "ContribuablesList"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString() <> table.DataSet.Locale.ToString() Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property IF_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIF_Num
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property RaisonSocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaisonSociale
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property NomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property PrenomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrenom
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property AdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property VilleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVille
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ICE_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICE_Num
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property RC_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_Num
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property RC_VilleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC_Ville
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property CNSS_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNSS_Num
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property TP_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTP_Num
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property CIN_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIN_Num
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property CDS_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCDS_Num
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ActiviteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivite
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property DateCreationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property RepertoireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepertoire
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property RegimeTVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimeTVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property PeriociteTVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriociteTVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ExerciceDebutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExerciceDebut
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ExerciceFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExerciceFin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property CommuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommune
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContribuablesListRow
            Get
                Return CType(Me.Rows(index), ContribuablesListRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event ContribuablesListRowChanging As ContribuablesListRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event ContribuablesListRowChanged As ContribuablesListRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event ContribuablesListRowDeleting As ContribuablesListRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event ContribuablesListRowDeleted As ContribuablesListRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub AddContribuablesListRow(ByVal row As ContribuablesListRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Function AddContribuablesListRow(ByVal IF_Num As String, ByVal [Type] As String, ByVal RaisonSociale As String, ByVal Nom As String, ByVal Prenom As String, ByVal Adresse As String, ByVal Ville As String, ByVal ICE_Num As String, ByVal RC_Num As String, ByVal RC_Ville As String, ByVal CNSS_Num As String, ByVal TP_Num As String, ByVal CIN_Num As String, ByVal CDS_Num As String, ByVal Activite As String, ByVal Telephone As String, ByVal Fax As String, ByVal Email As String, ByVal DateCreation As Date, ByVal Login As String, ByVal Password As String, ByVal Repertoire As String, ByVal RegimeTVA As String, ByVal PeriociteTVA As String, ByVal ExerciceDebut As String, ByVal ExerciceFin As String, ByVal Commune As String) As ContribuablesListRow
            Dim rowContribuablesListRow As ContribuablesListRow = CType(Me.NewRow, ContribuablesListRow)
            Dim columnValuesArray() As Object = New Object() {IF_Num, [Type], RaisonSociale, Nom, Prenom, Adresse, Ville, ICE_Num, RC_Num, RC_Ville, CNSS_Num, TP_Num, CIN_Num, CDS_Num, Activite, Telephone, Fax, Email, DateCreation, Login, Password, Repertoire, RegimeTVA, PeriociteTVA, ExerciceDebut, ExerciceFin, Commune, Nothing}
            rowContribuablesListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContribuablesListRow)
            Return rowContribuablesListRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContribuablesListDataTable = CType(MyBase.Clone, ContribuablesListDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContribuablesListDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            Me.columnIF_Num = MyBase.Columns("IF_Num")
            Me.columnType = MyBase.Columns("Type")
            Me.columnRaisonSociale = MyBase.Columns("RaisonSociale")
            Me.columnNom = MyBase.Columns("Nom")
            Me.columnPrenom = MyBase.Columns("Prenom")
            Me.columnAdresse = MyBase.Columns("Adresse")
            Me.columnVille = MyBase.Columns("Ville")
            Me.columnICE_Num = MyBase.Columns("ICE_Num")
            Me.columnRC_Num = MyBase.Columns("RC_Num")
            Me.columnRC_Ville = MyBase.Columns("RC_Ville")
            Me.columnCNSS_Num = MyBase.Columns("CNSS_Num")
            Me.columnTP_Num = MyBase.Columns("TP_Num")
            Me.columnCIN_Num = MyBase.Columns("CIN_Num")
            Me.columnCDS_Num = MyBase.Columns("CDS_Num")
            Me.columnActivite = MyBase.Columns("Activite")
            Me.columnTelephone = MyBase.Columns("Telephone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnDateCreation = MyBase.Columns("DateCreation")
            Me.columnLogin = MyBase.Columns("Login")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnRepertoire = MyBase.Columns("Repertoire")
            Me.columnRegimeTVA = MyBase.Columns("RegimeTVA")
            Me.columnPeriociteTVA = MyBase.Columns("PeriociteTVA")
            Me.columnExerciceDebut = MyBase.Columns("ExerciceDebut")
            Me.columnExerciceFin = MyBase.Columns("ExerciceFin")
            Me.columnCommune = MyBase.Columns("Commune")
            Me.columnID = MyBase.Columns("ID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            Me.columnIF_Num = New Global.System.Data.DataColumn("IF_Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIF_Num)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnRaisonSociale = New Global.System.Data.DataColumn("RaisonSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaisonSociale)
            Me.columnNom = New Global.System.Data.DataColumn("Nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom)
            Me.columnPrenom = New Global.System.Data.DataColumn("Prenom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrenom)
            Me.columnAdresse = New Global.System.Data.DataColumn("Adresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse)
            Me.columnVille = New Global.System.Data.DataColumn("Ville", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVille)
            Me.columnICE_Num = New Global.System.Data.DataColumn("ICE_Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICE_Num)
            Me.columnRC_Num = New Global.System.Data.DataColumn("RC_Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_Num)
            Me.columnRC_Ville = New Global.System.Data.DataColumn("RC_Ville", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_Ville)
            Me.columnCNSS_Num = New Global.System.Data.DataColumn("CNSS_Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNSS_Num)
            Me.columnTP_Num = New Global.System.Data.DataColumn("TP_Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTP_Num)
            Me.columnCIN_Num = New Global.System.Data.DataColumn("CIN_Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIN_Num)
            Me.columnCDS_Num = New Global.System.Data.DataColumn("CDS_Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDS_Num)
            Me.columnActivite = New Global.System.Data.DataColumn("Activite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivite)
            Me.columnTelephone = New Global.System.Data.DataColumn("Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelephone)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnDateCreation = New Global.System.Data.DataColumn("DateCreation", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreation)
            Me.columnLogin = New Global.System.Data.DataColumn("Login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogin)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnRepertoire = New Global.System.Data.DataColumn("Repertoire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepertoire)
            Me.columnRegimeTVA = New Global.System.Data.DataColumn("RegimeTVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimeTVA)
            Me.columnPeriociteTVA = New Global.System.Data.DataColumn("PeriociteTVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriociteTVA)
            Me.columnExerciceDebut = New Global.System.Data.DataColumn("ExerciceDebut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExerciceDebut)
            Me.columnExerciceFin = New Global.System.Data.DataColumn("ExerciceFin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExerciceFin)
            Me.columnCommune = New Global.System.Data.DataColumn("Commune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommune)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIF_Num.AllowDBNull = False
            Me.columnIF_Num.MaxLength = 50
            Me.columnType.MaxLength = 100
            Me.columnRaisonSociale.MaxLength = 255
            Me.columnNom.MaxLength = 100
            Me.columnPrenom.MaxLength = 100
            Me.columnAdresse.MaxLength = 255
            Me.columnVille.MaxLength = 100
            Me.columnICE_Num.ReadOnly = True
            Me.columnICE_Num.MaxLength = 1
            Me.columnRC_Num.ReadOnly = True
            Me.columnRC_Num.MaxLength = 1
            Me.columnRC_Ville.ReadOnly = True
            Me.columnRC_Ville.MaxLength = 1
            Me.columnCNSS_Num.ReadOnly = True
            Me.columnCNSS_Num.MaxLength = 1
            Me.columnTP_Num.ReadOnly = True
            Me.columnTP_Num.MaxLength = 1
            Me.columnCIN_Num.ReadOnly = True
            Me.columnCIN_Num.MaxLength = 1
            Me.columnCDS_Num.ReadOnly = True
            Me.columnCDS_Num.MaxLength = 1
            Me.columnActivite.MaxLength = 255
            Me.columnTelephone.ReadOnly = True
            Me.columnTelephone.MaxLength = 1
            Me.columnFax.ReadOnly = True
            Me.columnFax.MaxLength = 1
            Me.columnEmail.ReadOnly = True
            Me.columnEmail.MaxLength = 1
            Me.columnLogin.ReadOnly = True
            Me.columnLogin.MaxLength = 1
            Me.columnPassword.ReadOnly = True
            Me.columnPassword.MaxLength = 1
            Me.columnRepertoire.ReadOnly = True
            Me.columnRepertoire.MaxLength = 1
            Me.columnRegimeTVA.ReadOnly = True
            Me.columnRegimeTVA.MaxLength = 1
            Me.columnPeriociteTVA.ReadOnly = True
            Me.columnPeriociteTVA.MaxLength = 1
            Me.columnExerciceDebut.MaxLength = 10
            Me.columnExerciceFin.MaxLength = 10
            Me.columnCommune.ReadOnly = True
            Me.columnCommune.MaxLength = 1
            Me.columnID.AutoIncrement = True
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = False
            Me.columnID.ReadOnly = True
        End Sub

    End Class

End Class
