Module importing_xml
    Public Class XmlPropertyReader
        Public Function Myxml_import(ByVal mypath As String) As Object

            ' Any runtime error is skipped and the next statement runs, so nothing is thrown to
            ' the caller. A file that cannot be found leaves the document empty, and the
            ' Properties check below then fails.
            On Error Resume Next

            ' The return value is always this empty string; all results go to the xml_importer
            ' form's controls.
            Myxml_import = ""

            Dim myPropertiesNode As System.Xml.XmlNode 'Root node of the XML document

            'Create an xmnlDocument object

            Dim myXmlDoc As New System.Xml.XmlDocument

            'Initialize the variables

            Dim content As String = ""

            'Load xml document into the memory
            myXmlDoc.XmlResolver = Nothing
            myXmlDoc.Load(mypath)

            'Read the root element
            'In this case it is Properties but can be any name you define

            myPropertiesNode = myXmlDoc.GetElementsByTagName("Properties").Item(0)
            ' GetElementsByTagName searches the whole document. The first Properties element in
            ' document order is used even if it is not the root, and Item(0) gives Nothing when
            ' there is none.
            Dim IS_Properties_xml As Boolean

            ' If no Properties element was found, myPropertiesNode is Nothing and reading Name raises
            ' an error. Under Resume Next, execution carries on into the Then branch, so the flag is
            ' set False. The flag also starts as False, so a failed test always leads to the
            ' warning below.
            If myPropertiesNode.Name = Nothing Then
                IS_Properties_xml = False
            Else
                IS_Properties_xml = True
            End If

            'Check if a valid file is used or not
            If IS_Properties_xml = False Then

                ' Exit Function leaves every list, label and radio button untouched.
                MsgBox("Invalid Property File!," & vbNewLine & "Please make sure that you generate this file using GarreTor Physical Properties database", MsgBoxStyle.Critical)
                Exit Function

            End If

            ' From here on, an error on one node skips only that statement and the loop moves on,
            ' so a partial import can happen without any message.
            On Error Resume Next

            ' Only direct children of Properties named Property or Units are read; any other child
            ' is ignored.
            For Each myXmlNode As Xml.XmlNode In myPropertiesNode.ChildNodes

                'XML File will always start with a property tag

                If myXmlNode.Name = "Property" Then

                    ' Each matching child appends one item to its list. The lists line up by index
                    ' per component only if every Property holds each tag exactly once; a missing
                    ' or repeated tag shifts the later rows. Nothing here clears the lists, so
                    ' items already in them remain.
                    For Each myXmlSubNode As Xml.XmlNode In myXmlNode.ChildNodes

                        'Reading the Component

                        If myXmlSubNode.Name = "Component" Then

                            ' InnerText joins the text of all descendant nodes, so any nested
                            ' markup is read as plain text.
                            content = myXmlSubNode.InnerText

                            xml_importer.ComponentListBox.Items.Add(content)

                        End If

                        'Reading the Molecular Weight

                        If myXmlSubNode.Name = "Molecular_Weight" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.MolWtListBox.Items.Add(content)

                        End If


                        'Reading the Liquid Density

                        If myXmlSubNode.Name = "Liquid_Density" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.DenLListBox.Items.Add(content)

                        End If

                        'Reading the Heat Capacity

                        If myXmlSubNode.Name = "Heat_Capacity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.CpListBox.Items.Add(content)

                        End If

                        'Reading the Liquid Viscosity

                        If myXmlSubNode.Name = "Liquid_Viscosity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.ViscLListBox.Items.Add(content)

                        End If


                        'Reading the Liquid Thermal Conductivity

                        If myXmlSubNode.Name = "Liquid_Thermal_Conductivity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.KListBox.Items.Add(content)

                        End If

                        'Reading the Vapour Viscosity

                        If myXmlSubNode.Name = "Vapour_Viscosity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.ViscVListBox.Items.Add(content)

                        End If


                        'Reading the Surface Tension

                        If myXmlSubNode.Name = "Surface_Tension" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.STListBox.Items.Add(content)

                        End If

                        'Reading the Ideal Gas Heat Capacity

                        If myXmlSubNode.Name = "Ideal_Gas_Heat_Capacity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.GCpListBox.Items.Add(content)

                        End If

                        'Reading the Vapour Thermal Conductivity

                        If myXmlSubNode.Name = "Vapour_Thermal_Conductivity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.KvListBox.Items.Add(content)

                        End If

                        'Reading the Heat of Vaporization

                        If myXmlSubNode.Name = "Heat_of_Vaporization" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.HvListBox.Items.Add(content)

                        End If

                        'Reading the Critical Pressure

                        If myXmlSubNode.Name = "Critical_Pressure" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.PcListBox.Items.Add(content)

                        End If

                        'Reading the Critical Temperature

                        If myXmlSubNode.Name = "Critical_Temperature" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.TcListBox.Items.Add(content)

                        End If

                        'Reading the Critical Volume

                        If myXmlSubNode.Name = "Critical_Volume" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.VcListBox.Items.Add(content)

                        End If

                        'Reading the Compressibility Factor

                        If myXmlSubNode.Name = "Compresibility_Factor" Then

                            ' The file's tag must be spelled exactly like this, with a single s,
                            ' to reach KcListBox.
                            content = myXmlSubNode.InnerText

                            xml_importer.KcListBox.Items.Add(content)

                        End If


                        'Reading the Acentric Factor

                        If myXmlSubNode.Name = "Acentric_Factor" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.AcListBox.Items.Add(content)

                        End If

                        'Reading the Boiling Point

                        If myXmlSubNode.Name = "Boiling_Point" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.BpListBox.Items.Add(content)

                        End If

                        'Reading the Melting Point

                        If myXmlSubNode.Name = "Melting_Point" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.MpListBox.Items.Add(content)

                        End If

                        'Reading the Vapour Pressure Constants

                        If myXmlSubNode.Name = "Vapour_Pressure" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.VPListBox.Items.Add(content)

                        End If

                    Next

                End If

                'Reading the Unit Delimiters

                If myXmlNode.Name = "Units" Then

                    ' Unit text is shown exactly as given, with no conversion of the values.
                    ' Compressibility and acentric factor have no unit entry read here.
                    For Each myXmlSubNode As Xml.XmlNode In myXmlNode.ChildNodes

                        'Reading the Liquid Density

                        If myXmlSubNode.Name = "Liquid_Density" Then

                            content = myXmlSubNode.InnerText

                            ' Only the liquid density unit sets the SI/US choice. kg/m3 selects SI
                            ' and lb/ft3 selects US. Any other text leaves both buttons as they
                            ' were, but the label below is still set.
                            If content = "kg/m3" Then

                                xml_importer.SIRadioButton.Checked = True

                                xml_importer.USRadioButton.Checked = False

                            ElseIf content = "lb/ft3" Then

                                xml_importer.SIRadioButton.Checked = False

                                xml_importer.USRadioButton.Checked = True

                            End If

                            xml_importer.DenLUnitLabel.Text = content

                        End If

                        'Reading the Molecular Weight

                        If myXmlSubNode.Name = "Molecular_Weight" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.MolWtUnitLabel.Text = content

                        End If


                        'Reading the Heat Capacity

                        If myXmlSubNode.Name = "Heat_Capacity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.cpunitLabel.Text = content

                        End If

                        'Reading the Liquid Viscosity

                        If myXmlSubNode.Name = "Liquid_Viscosity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.ViscLUnitLabel.Text = content

                        End If


                        'Reading the Liquid Thermal Conductivity

                        If myXmlSubNode.Name = "Liquid_Thermal_Conductivity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.KUnitLabel.Text = content

                        End If

                        'Reading the Vapour Viscosity

                        If myXmlSubNode.Name = "Vapour_Viscosity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.ViscVUnitLabel.Text = content

                        End If


                        'Reading the Surface Tension

                        If myXmlSubNode.Name = "Surface_Tension" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.STUnitLabel.Text = content

                        End If

                        'Reading the Ideal Gas Heat Capacity

                        If myXmlSubNode.Name = "Ideal_Gas_Heat_Capacity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.GCpUnitLabel.Text = content

                        End If

                        'Reading the Vapour Thermal Conductivity

                        If myXmlSubNode.Name = "Vapour_Thermal_Conductivity" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.KvUnitLabel.Text = content

                        End If

                        'Reading the Heat of Vaporization

                        If myXmlSubNode.Name = "Heat_of_Vaporization" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.HvUnitLabel.Text = content

                        End If

                        'Reading the Critical Pressure

                        If myXmlSubNode.Name = "Critical_Pressure" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.PcUnitLabel.Text = content

                        End If

                        'Reading the Critical Temperature

                        If myXmlSubNode.Name = "Critical_Temperature" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.TcUnitLabel.Text = content

                        End If

                        'Reading the Critical Volume

                        If myXmlSubNode.Name = "Critical_Volume" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.VcUnitLabel.Text = content

                        End If

                        'Reading the Boiling Point

                        If myXmlSubNode.Name = "Boiling_Point" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.BpUnitLabel.Text = content

                        End If


                        'Reading the Melting Point

                        If myXmlSubNode.Name = "Melting_Point" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.MpUnitLabel.Text = content

                        End If

                        'Reading the Vapour Pressure Constants

                        If myXmlSubNode.Name = "Vapour_Pressure" Then

                            content = myXmlSubNode.InnerText

                            xml_importer.VPUnitLabel.Text = content

                        End If

                    Next

                End If

            Next

        End Function

    End Class

End Module
