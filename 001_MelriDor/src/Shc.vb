Imports System.Windows.Forms
Imports System.Management

Public Class Shc
  Public Shared UserName As String = ""
  Public Shared PermissionType As Short 'Variabile per decidere in base al tipo utente che strumenti abilitare e che menu settare disabilitati
  Public Shared SelectedID As Int32 = 0
  Public Shared SelectedID2 As Int32 = 0
  Public Shared actForm As frmModello
  ' The value of PermissionType that may add, change and delete.
  Public Enum PermissionTypes As Short
    Amministratore = 1
  End Enum
  '' Apre la Form

  Public Shared Sub OpenForm(ByVal myForm As frmModello, ByVal frmParent As Form)
    Try
      ' actForm is Nothing on the first call, so the exception is swallowed and the form opens;
      ' later calls with a form of the same type do nothing while that form is still open.
      If Not actForm.IsDisposed And actForm.GetType.Name = myForm.GetType.Name Then
        Exit Sub
      End If
    Catch ex As Exception

    End Try

    actForm = myForm
    actForm.MdiParent = frmParent
    actForm.Show()
    actForm.WindowState = FormWindowState.Maximized
  End Sub

  Public Shared Sub OpenForm(ByVal myForm As frmModello, ByVal frmParent As Form, ByVal CloseActiveForm As Boolean)
    Try
      If Not actForm.IsDisposed And actForm.GetType.Name = myForm.GetType.Name Then
        Exit Sub
      End If
    Catch ex As Exception

    End Try

    Try
      If CloseActiveForm = True Then
        ' A missing or already disposed active form is ignored, so the new form still opens.
        actForm.Close()
      End If
    Catch ex As Exception

    End Try

    actForm = myForm
    actForm.MdiParent = frmParent
    actForm.Show()
    actForm.WindowState = FormWindowState.Maximized
  End Sub

  Public Shared Sub PopolaCombo(ByVal myCombo As ComboBox, ByVal myQuery As String)
    Dim man As DataManager.IDataManager

    man = DataManagerFactory.GetDataManager(myQuery)

    ' The query's first column becomes the value and its second the displayed text, so it needs at
    ' least two columns.
    myCombo.ValueMember = man.Table.Columns(0).ColumnName
    myCombo.DisplayMember = man.Table.Columns(1).ColumnName
    myCombo.DataSource = man.Table
  End Sub

  Public Shared Sub PopolaCombo(ByVal myCombo As ComboBox, ByVal myQuery As String, ByVal Selection As Object)
    PopolaCombo(myCombo, myQuery)

    ' Reset first so no earlier selection survives when the assignment throws.
    myCombo.SelectedIndex = -1
    Try
      myCombo.SelectedValue = Selection
    Catch ex As Exception

    End Try
  End Sub

  Public Shared Sub PopolaCombo(ByVal myCombo As ComboBox, ByVal myQuery As String, ByVal AddEmptyRow As Boolean)
    Dim man As DataManager.IDataManager
    Dim query1 As String
    Dim strArr() As String
    Dim ind As Short

    ' This first run only supplies the column names for the empty row.
    man = DataManagerFactory.GetDataManager(myQuery)

    query1 = myQuery.ToLower
    ' The table name is the word after the first standalone "from", found by splitting the
    ' lowercased query on spaces and line breaks; the query itself is sent unchanged.
    strArr = query1.Split(New Char() {" "c, vbTab, vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    ind = Array.IndexOf(strArr, "from")

    If AddEmptyRow = True Then
      ' The extra row has value 0 and empty text, and the query is run again with that row
      ' prepended by UNION.
      myQuery = String.Format("SELECT 0 as {0}, '' as {1} FROM {2} UNION ", man.Table.Columns(0).ColumnName, man.Table.Columns(1).ColumnName, strArr(ind + 1)) + myQuery
    End If
    man = DataManagerFactory.GetDataManager(myQuery)

    myCombo.ValueMember = man.Table.Columns(0).ColumnName
    myCombo.DisplayMember = man.Table.Columns(1).ColumnName
    myCombo.DataSource = man.Table
  End Sub

  Public Shared Sub PopolaComboStatica(ByVal myCombo As ComboBox, ByVal ParamArray Values() As String)
    Dim Ind As Short

    myCombo.Items.Clear()
    For Ind = 0 To Values.GetUpperBound(0)
      myCombo.Items.Add(Values(Ind))
    Next
  End Sub

  Public Shared Sub PopolaComboStatica(ByVal myCombo As ComboBox, ByVal Values() As String, ByVal Indexes() As Object)
    Dim Ind As Short
    Dim dt As New DataTable

    myCombo.Items.Clear()
    dt.Columns.Add(New DataColumn("Index"))
    dt.Columns.Add(New DataColumn("Value"))
    For Ind = 0 To Values.GetUpperBound(0)
      ' Indexes needs at least as many items as Values, paired by position.
      dt.Rows.Add(Indexes(Ind), Values(Ind))
    Next

    myCombo.ValueMember = dt.Columns(0).ColumnName
    myCombo.DisplayMember = dt.Columns(1).ColumnName
    myCombo.DataSource = dt
  End Sub

  Public Shared Sub ComboSelection(ByVal myCombo As ComboBox, ByVal Selection As Object)
    myCombo.SelectedIndex = -1
    Try
      myCombo.SelectedValue = Selection
    Catch ex As Exception

    End Try
  End Sub

  Public Shared Sub ComboSelectionStatica(ByVal myCombo As ComboBox, ByVal Selection As Object)
    myCombo.SelectedIndex = -1
    Try
      ' This matches the displayed text, so it suits lists filled from plain strings.
      myCombo.Text = Selection
    Catch ex As Exception

    End Try
  End Sub

  Public Shared Sub PopolaGrid(ByVal myGrid As DataGridView, ByVal Query As String)
    Dim myDataMan As DataManager.IDataManager

    ' Unbind first so the old rows are gone even if the query throws.
    myGrid.DataSource = Nothing

    myDataMan = DataManagerFactory.GetDataManager(Query)

    myGrid.DataSource = myDataMan.Table
  End Sub

  Public Shared Function SetData(ByVal myDate As String) As String
    If IsDate(myDate) Then
      ' Parsing uses the current culture; anything that is not a date becomes "0".
      myDate = Format(CDate(myDate), "yyyyMMdd")
    Else
      myDate = 0
    End If
    Return myDate
  End Function

  Public Shared Function GetData(ByVal myDate As String) As String
    If (IsNumeric(myDate) = True) And (myDate <> "0") Then
      ' Expects eight digits as yyyyMMdd and returns dd/MM/yyyy.
      myDate = myDate.Substring(6, 2) + "/" + myDate.Substring(4, 2) + "/" + myDate.Substring(0, 4)
    Else
      myDate = 0
    End If
    Return myDate
  End Function

  Public Shared Function ValidaEmail(ByVal myEmail) As Boolean
    Dim EmailRegex As New System.Text.RegularExpressions.Regex("\S+@\S+\.\S+")

    ' Returns True only when the text matches; otherwise it reaches End Function and returns False.
    If EmailRegex.IsMatch(myEmail) Then
      Return True
    End If
  End Function

  ' Passwords are kept as "salt:hash" in Base64, PBKDF2 (SHA-256) of the password in capitals, since
  ' the forms type it in capitals and the login has always matched it whatever its case.
  Public Shared Function HashPassword(ByVal myPwd As String, Optional ByVal Salt() As Byte = Nothing) As String
    If Salt Is Nothing Then
      ReDim Salt(15)
      Dim Rng As New System.Security.Cryptography.RNGCryptoServiceProvider
      Rng.GetBytes(Salt)
    End If
    Dim Kdf As New System.Security.Cryptography.Rfc2898DeriveBytes(myPwd.ToUpperInvariant, Salt, 10000, System.Security.Cryptography.HashAlgorithmName.SHA256)
    Return Convert.ToBase64String(Salt) & ":" & Convert.ToBase64String(Kdf.GetBytes(32))
  End Function

  Public Shared Function VerificaPassword(ByVal myPwd As String, ByVal myHash As String) As Boolean
    Dim Parts() As String = myHash.Split(":"c)
    Return Parts.Length = 2 AndAlso HashPassword(myPwd, Convert.FromBase64String(Parts(0))) = myHash
  End Function

  Public Shared Function fn_GenGuid() As String
    Dim strChars As Object
    Dim strGuid As Object
    Dim strNewGuid As Object
    strChars = "1234567890ABCDEFGHIJKLMNOPQRSTUVWXYZ1234567890"
    Randomize()
    strGuid = ""
    For i As Integer = 1 To 16
      ' Int(46 * Rnd()) + 1 gives 1 to 46 for the 1-based Mid, and digits appear twice in the 46
      ' characters, so each is twice as likely as a letter.
      strNewGuid = Int((46 * Rnd()) + 1)
      strGuid = strGuid & Mid(strChars, CInt(strNewGuid), 1)
    Next
    Return CStr(strGuid)
  End Function

  Public Shared Sub SettaDate(ByRef TargetRow As DataRow, ByVal SourceRow As DataRow, ByVal ParamArray FieldsName() As String)
    Dim Field As String
    Dim Values() As Object = SourceRow.ItemArray

    For Each Field In FieldsName
      ' The source row keeps its dd/mm/yyyy texts, so a second save converts them again.
      Values(SourceRow.Table.Columns(Field).Ordinal) = SetData(SourceRow(Field))
    Next
    TargetRow.ItemArray = Values
  End Sub

  Public Shared Function ConfigData(ByVal fieldName As String) As String
    ' SQL counterpart of GetData: characters 7-8, 5-6 and 1-4, with an empty string when the field
    ' is 0 or less.
    Return String.Format("IIF({0} > 0, (mid({0}, 7,2)+'/'+mid({0}, 5,2)+'/'+mid({0}, 1,4)), '') AS {0}", fieldName, fieldName)
  End Function

  Public Shared Function ConfigData(ByVal fieldName As String, ByVal asName As String) As String
    Return String.Format("IIF({0} > 0, (mid({0}, 7,2)+'/'+mid({0}, 5,2)+'/'+mid({0}, 1,4)), '') AS {1}", fieldName, asName)
  End Function
End Class
