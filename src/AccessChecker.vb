' Grid layouts saved and restored per key, grid and column setup, printing and export, and access checks (True means denied).
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace Global
    Public NotInheritable Class AccessChecker

        Public Enum LayoutKind
            Xml
        End Enum

        Public Enum AccessMode
            Xml
        End Enum

        Public Enum CheckMode
            Xml
        End Enum

        Public Shared LayoutFolder As String = Path.Combine(Application.StartupPath, "Layouts")

        Public Shared Function ApplyLayout(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Try
                Dim file As String = Path.Combine(LayoutFolder, key & "." & CStr(view.Name) & ".xml")
                Dim done As Boolean
                ' The layout the view has before a restore is its default, which Grid_DefaultLayoutYukle brings back.
                If restore Then
                    Directory.CreateDirectory(LayoutFolder)
                    view.SaveLayoutToXml(Path.ChangeExtension(file, ".default.xml"))
                End If
                If restore AndAlso IO.File.Exists(file) Then
                    view.RestoreLayoutFromXml(file)
                    done = True
                End If
                If save Then
                    Directory.CreateDirectory(LayoutFolder)
                    view.SaveLayoutToXml(file)
                    done = True
                End If
                Return done
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Shared Function ApplySettings(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function ProcessGridLayout(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function ProcessLayout(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function SyncLayout(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function Grid_DefaultLayoutYukle(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Try
                Dim file As String = Path.Combine(LayoutFolder, key & "." & CStr(view.Name) & ".default.xml")
                If Not (restore AndAlso IO.File.Exists(file)) Then Return False
                view.RestoreLayoutFromXml(file)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Shared Function ApplyBars(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function ApplyVGrid(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function ApplyView(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function ApplyPermissions(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function RegisterForm(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function Validate(view As Object, Optional title As String = "") As Boolean
            Return PrintGrid(view, title)
        End Function

        Public Shared Function CheckInput(view As Object, key As String, Optional restore As Boolean = True, Optional save As Boolean = False, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function Check(view As Object, key As String, restore As Boolean, save As Boolean, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function Check(view As Object, fileName As String) As Boolean
            Return ExportGridToExcel(view, fileName)
        End Function

        Public Shared Function CheckAccess(view As Object, key As String, restore As Boolean, save As Boolean, Optional kind As LayoutKind = LayoutKind.Xml) As Boolean
            Return ApplyLayout(view, key, restore, save, kind)
        End Function

        Public Shared Function CheckAccess(view As Object, fileName As String) As Boolean
            Return ExportGridToExcel(view, fileName)
        End Function

        Public Shared Function Apply(view As Object, fileName As String) As Boolean
            Return ExportGridToExcel(view, fileName)
        End Function

        Public Shared Function HasAccess(owner As Object, key As String, Optional category As String = "", Optional notify As Boolean = False) As Boolean
            Return Not App.Forms.ExportContext.Holds(category & ":" & key)
        End Function

        Public Shared Function PrintGrid(view As Object, Optional title As String = "") As Boolean
            Try
                view.ShowPrintPreview()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Shared Function ExportGridToExcel(view As Object, Optional fileName As String = "") As Boolean
            Try
                If fileName = "" Then
                    Using dialog As New SaveFileDialog With {.Filter = "Excel (*.xlsx)|*.xlsx"}
                        If dialog.ShowDialog() <> DialogResult.OK Then Return False
                        fileName = dialog.FileName
                    End Using
                End If
                view.ExportToXlsx(fileName)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Shared Sub ConfigureGridView(view As Object, editable As Boolean, groupPanel As Boolean, autoFilterRow As Boolean, autoWidth As Boolean, footer As Boolean, caption As String, scroll As ScrollVisibility)
            view.OptionsBehavior.Editable = editable
            view.OptionsView.ShowGroupPanel = groupPanel
            view.OptionsView.ShowAutoFilterRow = autoFilterRow
            view.OptionsView.ColumnAutoWidth = autoWidth
            view.OptionsView.ShowFooter = footer
            view.ViewCaption = caption
            view.OptionsView.ShowViewCaption = caption <> ""
            view.HorzScrollVisibility = scroll
        End Sub

        Public Shared Sub ConfigureView(view As Object, editable As Boolean, groupPanel As Boolean, autoFilterRow As Boolean, autoWidth As Boolean, footer As Boolean, caption As String, scroll As ScrollVisibility)
            ConfigureGridView(view, editable, groupPanel, autoFilterRow, autoWidth, footer, caption, scroll)
        End Sub

        Public Shared Sub SetupGridView(view As Object, editable As Boolean, groupPanel As Boolean, autoFilterRow As Boolean, autoWidth As Boolean, footer As Boolean, caption As String, scroll As ScrollVisibility)
            ConfigureGridView(view, editable, groupPanel, autoFilterRow, autoWidth, footer, caption, scroll)
        End Sub

        Public Shared Function AddColumn(view As Object, fieldName As String, caption As String, visible As Boolean, allowEdit As Boolean, summary As SummaryItemType, unboundType As UnboundColumnType, isReadOnly As Boolean, allowFocus As Boolean, formatType As FormatType, formatString As String, showInCustomizationForm As Boolean, expression As String) As Boolean
            Try
                Dim column As Object = New DevExpress.XtraGrid.Columns.GridColumn()
                column.FieldName = fieldName
                column.Caption = caption
                column.OptionsColumn.AllowEdit = allowEdit
                column.OptionsColumn.ReadOnly = isReadOnly
                column.OptionsColumn.AllowFocus = allowFocus
                column.OptionsColumn.ShowInCustomizationForm = showInCustomizationForm
                column.SummaryItem.SummaryType = summary
                column.UnboundType = unboundType
                column.UnboundExpression = expression
                column.DisplayFormat.FormatType = formatType
                column.DisplayFormat.FormatString = formatString
                view.Columns.Add(column)
                column.Visible = visible
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Shared Sub AddFormatRule(view As Object, columnName As String, applyToRow As Boolean, ruleName As String, expression As String, Optional enabled As Boolean = True, Optional stopIfTrue As Boolean = False, Optional backColor As Color = Nothing)
            Dim condition As Object = New DevExpress.XtraEditors.FormatConditionRuleExpression()
            condition.Expression = expression
            condition.Appearance.BackColor = backColor
            Dim rule As Object = New DevExpress.XtraGrid.GridFormatRule()
            rule.Name = ruleName
            rule.Column = view.Columns(columnName)
            rule.ApplyToRow = applyToRow
            rule.Rule = condition
            view.FormatRules.Add(rule)
        End Sub

        Public Shared Sub FormatColumn(view As Object, columnName As String, applyToRow As Boolean, ruleName As String, expression As String, Optional enabled As Boolean = True, Optional stopIfTrue As Boolean = False, Optional backColor As Color = Nothing)
            AddFormatRule(view, columnName, applyToRow, ruleName, expression, enabled, stopIfTrue, backColor)
        End Sub

        Public Shared Sub SetupColumn(view As Object, columnName As String, applyToRow As Boolean, ruleName As String, expression As String, Optional enabled As Boolean = True, Optional stopIfTrue As Boolean = False, Optional backColor As Color = Nothing)
            AddFormatRule(view, columnName, applyToRow, ruleName, expression, enabled, stopIfTrue, backColor)
        End Sub

        Public Shared Sub Apply(view As Object, columnName As String, applyToRow As Boolean, ruleName As String, expression As String, Optional enabled As Boolean = True, Optional stopIfTrue As Boolean = False, Optional backColor As Color = Nothing)
            AddFormatRule(view, columnName, applyToRow, ruleName, expression, enabled, stopIfTrue, backColor)
        End Sub
    End Class
End Namespace
