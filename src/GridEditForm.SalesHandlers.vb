' Form event handlers: an XuatHang row edit copies whether ExtraValue is non-zero into
' AllowNegative and XTHD_SOLUONG.gt_Them, and the other handler rewrites LUONG_VND.
Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnCellValueChanged2(ByVal e As Object, ByVal o As DevExpress.XtraVerticalGrid.Events.CellValueChangedEventArgs)
		Dim en As DevExpress.XtraVerticalGrid.Rows.EditorRow
		Dim c As PrintOptions
		' The row must be an EditorRow tagged with a PrintOptions, or the member access below
		' throws.
		en = TryCast(o.Row, DevExpress.XtraVerticalGrid.Rows.EditorRow)
		c = TryCast(en.Tag, PrintOptions)

		With c
			If .ExportType = EnumExport.XuatHang Then			'XuatHang

				' Both branches assign AllowNegative alike, so this comparison never changes it.
				If .ExportedQuantity = .AvailableQuantity Then		'XuatDu
					.AllowNegative = .ExtraValue <> 0		'AllowNegative
				Else
					.AllowNegative = .ExtraValue <> 0		'AllowNegative

				End If

				' Other export types leave gt_Them unchanged.
				XTHD_SOLUONG.gt_Them = .ExtraValue <> 0				'xthd_SoLuong
			End If
		End With

    End Sub


    Private Sub OnResize(ByVal e As Object, ByVal o As System.EventArgs)
		' Net is total minus discount minus GT_GIAM, e.g. 1000 - 100 - 50 = 850; an empty or
		' non-numeric box counts as 0.
		LUONG_VND.Text = Format(If(IsNumeric(TONGGIA_TIEN.Text), CDec(TONGGIA_TIEN.Text), 0D) - If(IsNumeric(GIAM_GIA_TIEN.Text), CDec(GIAM_GIA_TIEN.Text), 0D) - GT_GIAM, FORMAT_VND)
    End Sub

End Class
