' Keeps the PRODUCT_MATERIALS table and an in-memory list of materials in step. MaterialRepository
' runs parameterized SQL through DatabaseManager and reports each write as an OperationResult
' instead of throwing. MaterialViewModel calls it and applies the same change to its BindingList
' only when a result succeeds, so bound views follow. LoadMaterials must run before any add,
' update or delete on the view model, since those use Materials directly. Code 0 is refused for
' update and delete.
Imports System.ComponentModel
Imports System.Data.SqlClient

' --- Repository ---
Public Class MaterialRepository

    ''' <summary>
    ''' جلب جميع الخامات (الاسم والكود فقط).
    ''' </summary>
    Public Function GetMaterials() As DataTable
        Dim sql As String = "SELECT MATERIAL_CODE, MATERIAL_NAME FROM PRODUCT_MATERIALS"
        ' Passes Nothing because the query has no parameters; every row comes back, in no
        ' guaranteed order.
        Return DatabaseManager.ExecuteDataTable(sql, Nothing)
    End Function

    ''' <summary>
    ''' إضافة خامة جديدة.
    ''' </summary>
    Public Function AddNewMaterial(material As MaterialModel) As OperationResult
        Try
            ' The insert and select run as one batch, so SCOPE_IDENTITY returns the identity made
            ' by this insert, not one from a trigger or another session.
            Dim sql As String = "
                INSERT INTO PRODUCT_MATERIALS (MATERIAL_NAME)
                VALUES (@MaterialName);
                SELECT SCOPE_IDENTITY();"
            Dim parameters As SqlParameter() = {
                    DatabaseManager.CreateParam("@MaterialName", material.MaterialName)
            }
            ' SCOPE_IDENTITY yields a decimal, so a new row given identity 17 returns 17D,
            ' converted here to 17.
            Dim newCode As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(sql, parameters))
            ' Writes the new code into the caller's object, the same instance the view model then
            ' adds to its list.
            material.MaterialCode = newCode
            Return OperationResult.Success("تمت إضافة الخامة بنجاح.", material)
        Catch ex As Exception
            ' Any exception, from the database or the conversion, becomes a Failure with its
            ' message, so callers check IsSuccess rather than catch.
            Return OperationResult.Failure("حدث خطأ أثناء الإضافة: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' تعديل بيانات خامة (اسم الخامة فقط).
    ''' </summary>
    Public Function UpdateMaterial(material As MaterialModel) As OperationResult
        ' Refused before touching the database, so the row with code 0 can't be renamed.
        If material.MaterialCode = 0 Then
            Return OperationResult.Failure("لا يمكن تعديل الخامة الرئيسية (كود 0).")
        End If
        Try
            Dim sql As String = "
                UPDATE PRODUCT_MATERIALS
                SET MATERIAL_NAME = @MaterialName
                WHERE MATERIAL_CODE = @MaterialCode"
            Dim parameters As SqlParameter() = {
                    DatabaseManager.CreateParam("@MaterialName", material.MaterialName),
                    DatabaseManager.CreateParam("@MaterialCode", material.MaterialCode)
            }
            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(sql, parameters)
            ' Zero affected rows means no material has this code, which is reported as not found.
            If rowsAffected > 0 Then
                Return OperationResult.Success("تم تعديل الخامة بنجاح.", material)
            Else
                Return OperationResult.Failure("لم يتم العثور على الخامة.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء التعديل: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' حذف خامة من قاعدة البيانات.
    ''' </summary>
    Public Function DeleteMaterial(materialCode As Integer) As OperationResult
        ' Same guard as UpdateMaterial: code 0 is never deleted.
        If materialCode = 0 Then
            Return OperationResult.Failure("لا يمكن حذف الخامة الرئيسية (كود 0).")
        End If
        Try
            Dim sql As String = "DELETE FROM PRODUCT_MATERIALS WHERE MATERIAL_CODE = @MaterialCode"
            Dim parameters As SqlParameter() = {
                    DatabaseManager.CreateParam("@MaterialCode", materialCode)
            }
            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(sql, parameters)
            If rowsAffected > 0 Then
                Return OperationResult.Success("تم حذف الخامة بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على الخامة المطلوب حذفها.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الحذف: " & ex.Message)
        End Try
    End Function
End Class

' --- ViewModel ---
Public Class MaterialViewModel
    Implements INotifyPropertyChanged

    Private ReadOnly _repository As New MaterialRepository
    ''' <summary>
    ''' Stays Nothing until LoadMaterials runs.
    ''' </summary>
    Private _materials As BindingList(Of MaterialModel)

    ''' <summary>
    ''' قائمة الخامات التي سيتم عرضها.
    ''' </summary>
    Public Property Materials As BindingList(Of MaterialModel)
        Get
            Return _materials
        End Get
        Private Set(value As BindingList(Of MaterialModel))
            _materials = value
            ' Replacing the whole list raises PropertyChanged so bindings switch to the new list;
            ' edits inside it raise the BindingList's own ListChanged instead.
            OnPropertyChanged("Materials")
        End Set
    End Property

    ''' <summary>
    ''' تحميل جميع الخامات من قاعدة البيانات.
    ''' </summary>
    Public Sub LoadMaterials()
        Dim dt As DataTable = _repository.GetMaterials()
        Dim list As New BindingList(Of MaterialModel)
        ' A NULL MATERIAL_NAME becomes an empty string through DBNull.ToString, while a NULL code
        ' makes Convert.ToInt32 throw.
        For Each row As DataRow In dt.Rows
            list.Add(New MaterialModel With {
                    .MaterialCode = Convert.ToInt32(row("MATERIAL_CODE")),
                    .MaterialName = row("MATERIAL_NAME").ToString()
            })
        Next
        Materials = list
    End Sub

    ''' <summary>
    ''' إضافة خامة جديدة.
    ''' </summary>
    Public Function AddNewMaterial(material As MaterialModel) As OperationResult
        Dim result = _repository.AddNewMaterial(material)
        If result.IsSuccess Then
            ' Adds the instance that already carries its new database code, so no reload is
            ' needed.
            Materials.Add(material)
        End If
        Return result
    End Function

    ''' <summary>
    ''' تعديل خامة (اسم الخامة فقط).
    ''' </summary>
    Public Function UpdateMaterial(material As MaterialModel) As OperationResult
        Dim result = _repository.UpdateMaterial(material)
        If result.IsSuccess Then
            ' If no loaded item has this code, the database change stands but the list is left as
            ' is.
            Dim mat = Materials.FirstOrDefault(Function(m) m.MaterialCode = material.MaterialCode)
            If mat IsNot Nothing Then
                mat.MaterialName = material.MaterialName
                ' Renaming an item leaves the list itself unchanged, so the Materials notification
                ' is raised here to make bindings refresh.
                OnPropertyChanged("Materials")
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' حذف خامة.
    ''' </summary>
    Public Function DeleteMaterial(materialCode As Integer) As OperationResult
        Dim result = _repository.DeleteMaterial(materialCode)
        If result.IsSuccess Then
            Dim mat = Materials.FirstOrDefault(Function(m) m.MaterialCode = materialCode)
            If mat IsNot Nothing Then
                ' Removal raises ListChanged, so bound views drop the row.
                Materials.Remove(mat)
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' تنفيذ واجهة INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
