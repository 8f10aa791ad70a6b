Imports Telerik.Reporting
Imports MilaLia.Core.Extensions

Friend Class Utils

	Public Shared Sub FillPropertiesValues(Of T, TT)(de As T, para As IEnumerable(Of TT), Optional dataToSkip As IEnumerable(Of Tuple(Of Type, Object)) = Nothing)
		If para.Count = 0 Then Return

		Dim PDe = de.GetType.GetProperties()

		' Two properties with the same name, such as overloaded indexers, make ToDictionary
		' throw.
		Dim d = PDe.ToDictionary(Function(k) k.Name,
								 Function(v) v)

		Dim PParaName = para.First.GetType.GetProperties().Select(Function(x) x.Name)

		For Each p In para

			' Names come from the first element only, so every element of para is taken to
			' share its properties.
			For Each kvp In d.Where(Function(x) PParaName.Contains(x.Key))
				If kvp.Value.CanRead Then
					If kvp.Value.CanWrite Then
						Dim value = kvp.Value.GetValue(de)
						' Null values are never copied, so the targets keep their own values.
						If value Is Nothing Then Continue For

						If dataToSkip IsNot Nothing Then
							Dim typ = value.GetType
							' The type must match exactly, and only the first tuple for that
							' type is used.
							Dim found = dataToSkip.FirstOrDefault(Function(x) x.Item1 Is typ)

							If found IsNot Nothing Then
								' Values equal to the skip value are not copied; e.g.
								' (GetType(Integer), 0) leaves zero-valued properties unset on
								' the targets.
								If Equals(value, found.Item2) Then Continue For
							End If
						End If

						' The property of the same name is looked up on the type of p.
						Dim pDestino = p.GetType.GetProperty(kvp.Key)
						If pDestino.CanWrite Then pDestino.SetValue(p, value)
					End If
				End If
			Next

		Next

	End Sub

	Public Shared Function ExtractProps(Of T)(obj As T) As Dictionary(Of String, System.Reflection.PropertyInfo)
		Dim props = obj.GetType.GetProperties()

		Dim d = props.ToDictionary(Function(k) k.Name,
								   Function(v) v)
		Return d
	End Function

	Public Shared Sub SetDadosComuns(rpt As Report)
		SetDadosComuns(rpt.Items)
	End Sub

	Private Shared Sub SetDadosComuns(items As IEnumerable(Of ReportItemBase))
		For Each item In items
			SetDadosComuns(item)
		Next
	End Sub

	Private Shared Sub SetDadosComuns(item As ReportItemBase)

		' Only leaf items get values; containers are searched recursively.
		If item.Items.Count = 0 Then

			Select Case item.Name
				' An item with one of these names but the wrong item type makes DirectCast
				' throw.
				Case "txtNomeEscola" : ToTxt(item).Value = DadosComuns.Escola.Nome
				Case "pbLogoCentral" : ToPic(item).Value = DadosComuns.Escola.ImagemCentro
				Case "pbLogoEsquerda" : ToPic(item).Value = DadosComuns.Escola.ImagemEsquerda
				Case "pbLogoDireita" : ToPic(item).Value = DadosComuns.Escola.ImagemDireita
				Case "pbLogoSecretariaReg" : ToPic(item).Value = DadosComuns.Escola.ImagemSecretariaRegional

				Case "txtTelfEscola" : ToTxt(item).Value = "Telf: {0}".FormatWith(DadosComuns.Escola.Telefone)
				Case "txtMoradaEscola" : ToTxt(item).Value = DadosComuns.Escola.Morada
				Case "txtFaxEscola" : ToTxt(item).Value = "Fax: {0}".FormatWith(DadosComuns.Escola.Fax)
				Case "txtEmailEscola" : ToTxt(item).Value = "Email: {0}".FormatWith(DadosComuns.Escola.Email)
			End Select

		Else
			SetDadosComuns(item.Items)
		End If
	End Sub

	Private Shared Function ToTxt(item As ReportItemBase) As TextBox
		Return DirectCast(item, TextBox)
	End Function

	Private Shared Function ToPic(item As ReportItemBase) As PictureBox
		Return DirectCast(item, PictureBox)
	End Function

	''' <summary>
	''' PARA OS CASOS ONDE CADA COLUNA ACRESCENTADA COBRE A DO ANT.
	''' E QUEREMOS MOSTRAR APENAS A CORRESPONDENTE AO ULTIMO ESTADO DESEJADO
	''' O VALOR TOTAL DESSAS COLUNAS, VAI SER MOSTRADO EM COLUNAS ANTERIORES QUE SE ACTUALIZARAO 
	''' COM O NOVO VALOR DE CADA GROUP
	''' Esta funcao actualiza com os grupos qu estao visiveis, os valores das colunas anteriores
	''' </summary>
	''' <param name="table"></param>
	''' <param name="groupName"></param>
	''' <param name="columnIndexToGrow"> columnIndexToGrow coluna a iradicionar o valor total do group
	''' columnIndexToGrow começa em 1, para ignorar a primeira
	'''  CASO O GROUP TENHA SUB GROUPS,
	'''  ESTA FUNCAO TEM QUE IR AO PRIMEIRO DOS SUBGROUPS BUSCAR O REPORT ITEM
	''' </param>
	Friend Shared Sub HideColumnGroup(table As Telerik.Reporting.Table, groupName As String, ByVal columnIndexToGrow As Integer)
		If table.ColumnGroups Is Nothing Then Return

		Dim g = table.ColumnGroups.FirstOrDefault(Function(x) x.Name = groupName)

		If g Is Nothing Then 'NAO ENCONTROU, PROCURANDO NOS SUBGROUPS
			' Only one level of child groups is searched.
			g = table.ColumnGroups.SelectMany(Function(y) y.ChildGroups).FirstOrDefault(Function(x) x.Name = groupName)
			If g Is Nothing Then Return
		End If

		' An index past the last body column hides nothing.
		If table.Body.Columns.Count <= columnIndexToGrow Then Return

		'REGRA ESPECIAL PARA OS VALORES A ADICIONAR A TOTAL
		'EM QUE O GROUP TEM SUBGROUP
		If g.ReportItem Is Nothing Then
			' Returning here leaves the group visible, because the filter is never added.
			If g.ChildGroups(0).ReportItem Is Nothing Then Return
			' The first child's item width stands for the whole group's width.
			table.Body.Columns(columnIndexToGrow).Width += g.ChildGroups(0).ReportItem.Width
		Else
			table.Body.Columns(columnIndexToGrow).Width += g.ReportItem.Width

		End If
		' The cell in the first body row is resized to the new column width.
		table.Body(0, columnIndexToGrow).ReportItem.Width = table.Body.Columns(columnIndexToGrow).Width


		' The expression False never equals True, so the filter drops every member of the
		' group and its columns are not rendered.
		g.Filters.Add(New Filter("= False", FilterOperator.Equal, "True"))

	End Sub


	''' <summary>
	''' PARA OS CASOS ONDE CADA COLUNA ACRESCENTADA COBRE A DO ANT.
	''' E QUEREMOS MOSTRAR APENAS A CORRESPONDENTE AO ULTIMO ESTADO DESEJADO
	''' O VALOR TOTAL DESSAS COLUNAS, VAI SER MOSTRADO EM COLUNAS ANTERIORES QUE SE ACTUALIZARAO 
	''' COM O NOVO VALOR DE CADA GROUP
	''' </summary>
	''' <param name="table"></param>
	''' <param name="groupName"></param>
	''' <param name="columnIndexToGrow"> columnIndexToGrow coluna a iradicionar o valor total do group
	''' columnIndexToGrow começa em 0</param>
	Friend Shared Sub HideColumnGroup(table As Telerik.Reporting.Table, GroupsName As List(Of String), ByVal columnIndexToGrow As Integer)
		If table.ColumnGroups Is Nothing Then Return

		If table.Body.Columns.Count <= columnIndexToGrow Then Return

		Dim g As TableGroup
		Dim ValorToGrow As Telerik.Reporting.Drawing.Unit
		For Each col As String In GroupsName
			g = table.ColumnGroups.FirstOrDefault(Function(x) x.Name = col)

			If g Is Nothing Then 'NAO ENCONTROU, PROCURANDO NOS SUBGROUPS
				g = table.ColumnGroups.SelectMany(Function(y) y.ChildGroups).FirstOrDefault(Function(x) x.Name = col)
				If g Is Nothing Then Continue For
			End If

			'REGRA ESPECIAL PARA OS VALORES A ADICIONAR A TOTAL
			'EM QUE O GROUP TEM SUBGROUP
			If g.ReportItem Is Nothing Then
				' This skips the group and leaves it visible; the other groups are still
				' processed.
				If g.ChildGroups(0).ReportItem Is Nothing Then Continue For
				ValorToGrow += g.ChildGroups(0).ReportItem.Width
			Else
				ValorToGrow += g.ReportItem.Width
			End If


			g.Filters.Add(New Filter("= False", FilterOperator.Equal, "True"))
		Next

		' Example: hidden groups 2cm and 1.5cm wide add 3.5cm to this column.
		table.Body.Columns(columnIndexToGrow).Width += ValorToGrow
		table.Body(0, columnIndexToGrow).ReportItem.Width = table.Body.Columns(columnIndexToGrow).Width
	End Sub

	Friend Shared Sub HideColumnGroup(table As Telerik.Reporting.Table, groupName As String)
		If table.ColumnGroups Is Nothing Then Return

		Dim g = table.ColumnGroups.FirstOrDefault(Function(x) x.Name = groupName)

		If g Is Nothing Then 'NAO ENCONTROU, PROCURANDO NOS SUBGROUPS
			g = table.ColumnGroups.SelectMany(Function(y) y.ChildGroups).FirstOrDefault(Function(x) x.Name = groupName)
			If g Is Nothing Then Return
		End If


		g.Filters.Add(New Filter("= False", FilterOperator.Equal, "True"))
	End Sub

	''' <summary>
	''' O parametro 'PercentToGrowPrimeiraColuna' vai indicar que valor do Ganho sera 
	''' adicionado a primeira coluna, no sentido de dar espaco para mostrar os Totais TOTAIS
	'''  '''</summary>
	''' <param name="table"></param>
	''' <param name="GroupsName"></param>
	''' <param name="PercentToGrowPrimeiraColuna">Este ultimo parametro, significa que 30% do valor ganho com os
	'''  groups ocultos, a primeira coluna vai fica com esta percentagem.
	''' Por defeito o valor e 0.3 (30%)
	''' </param>
	''' <remarks>Apenas permite buscar os valores ganhos nos grupos de primeiro nivel</remarks>
	Friend Shared Sub HideColumnGroupX(table As Telerik.Reporting.Table, GroupsName As List(Of String),
									   PercentToGrowPrimeiraColuna As Decimal)


		If table.ColumnGroups Is Nothing Then Return


		Dim g As TableGroup
		Dim ValorToGrow As Telerik.Reporting.Drawing.Unit
		Dim ListaGroupOculto As New List(Of TableGroup)

		For Each col As String In GroupsName
			g = table.ColumnGroups.FirstOrDefault(Function(x) x.Name = col)

			If g Is Nothing Then 'NAO ENCONTROU, PROCURANDO NOS SUBGROUPS
				g = table.ColumnGroups.SelectMany(Function(y) y.ChildGroups).FirstOrDefault(Function(x) x.Name = col)
				If g Is Nothing Then Continue For
			End If

			'REGRA ESPECIAL PARA OS VALORES A ADICIONAR A TOTAL
			'EM QUE O GROUP TEM SUBGROUP
			If g.ReportItem Is Nothing Then
				If g.ChildGroups(0).ReportItem Is Nothing Then Continue For
				ValorToGrow += g.ChildGroups(0).ReportItem.Width
			Else
				ValorToGrow += g.ReportItem.Width
			End If


			g.Filters.Add(New Filter("= False", FilterOperator.Equal, "True"))

			ListaGroupOculto.Add(g)
		Next

		' O VALOR GANHO NOS CAMPOS OCULTO TEM QUE UNIFORMISSAR COM AS GROUPS VISIVEIS
		Dim QtasColunas As Integer = table.ColumnGroups.Where(Function(x) Not ListaGroupOculto.Contains(x)).Count
		If QtasColunas > 0 Then
			' Example: hidden widths total 4cm and the percent is 0.3, so column 0 gets 1.2cm;
			' with three visible groups the other 2.8cm splits as 1.4cm to each of the two
			' remaining ones.
			Dim ValorAdicionarPrimCol As Telerik.Reporting.Drawing.Unit = ValorToGrow * Convert.ToDouble(PercentToGrowPrimeiraColuna)
			Dim ValorNaoAdicionarPrimCol As Telerik.Reporting.Drawing.Unit = ValorToGrow - ValorAdicionarPrimCol
			table.Body.Columns(0).Width += ValorAdicionarPrimCol
			table.Body(0, 0).ReportItem.Width = table.Body.Columns(0).Width
			' With no visible group after the first, only the percentage share is added and the
			' rest of the freed width is not used.
			Dim QtasOutrasColunas As Integer = table.ColumnGroups.Skip(1).Count(Function(x) Not ListaGroupOculto.Contains(x))
			If QtasOutrasColunas > 0 Then
				Dim ValorAdicicionarNasOutrAsColunas As Telerik.Reporting.Drawing.Unit = ValorNaoAdicionarPrimCol / QtasOutrasColunas
				' Top-level group i is taken to map to body column i; index 0 is skipped
				' because it already got its share.
				For i As Integer = 1 To table.ColumnGroups.Count - 1
					Dim gr = table.ColumnGroups(i)
					If ListaGroupOculto.Contains(gr) Then Continue For
					table.Body.Columns(i).Width += ValorAdicicionarNasOutrAsColunas
					table.Body(0, i).ReportItem.Width = table.Body.Columns(i).Width
				Next
			End If

		End If

	End Sub
End Class
