<!-- Stand-in for the Silverlight app's page at http://qa.example/secure/pages/default.aspx: a static page whose <object> holds the app's visual tree (see README). -->
<html>
  <head>
    <title>Polaris QA</title>
  </head>
  <body>
    <div id="silverlightControlHost">
      <object type="application/x-silverlight-2" data="data:application/x-silverlight-2,">
        <canvas>
          <usertypeselector>
            <grid name="VisualRoot">
              <textblock text="Select the login type" />
              <combobox automationid="icUserTypes">
                <comboboxitem text="Staff" />
                <comboboxitem text="Student" />
                <comboboxitem text="Institution" />
              </combobox>
              <button automationid="btnContinue" text="Continue" />
            </grid>
          </usertypeselector>
          <grid name="LayoutRoot">
            <textblock text="Polaris" />
            <border name="contSearchHeader">
              <stackpanel>
                <watermarkedtextbox automationid="txtQuickSearch" text="" />
              </stackpanel>
            </border>
            <radpanegroup automationid="workHost">
              <scrollviewer automationid="ScrollViewerElement">
                <scrollcontentpresenter name="ScrollContentPresenter">
                  <itemspresenter name="ItemsPresenterElement">
                    <tabstrippanel>
                      <radpane header="Countries" />
                      <radpane header="Seasons" />
                    </tabstrippanel>
                  </itemspresenter>
                </scrollcontentpresenter>
              </scrollviewer>
            </radpanegroup>
          </grid>
          <functionsetcontrolwindow>
            <grid name="VisualRoot">
              <grid />
              <grid />
              <grid />
              <grid>
                <border name="innerShape">
                  <border>
                    <contentpresenter name="ContentElement">
                      <userroleedit>
                        <stackpanel>
                          <textbox automationid="txtName" text="" />
                          <textbox automationid="txtCode" text="" />
                          <textbox automationid="txtDescription" text="" />
                          <cieecombobox automationid="cboStatus">
                            <comboboxitem text="Status 1" />
                            <comboboxitem text="Status 2" />
                            <comboboxitem text="Status 3" />
                          </cieecombobox>
                          <cieecombobox automationid="cboBasedOn">
                            <comboboxitem text="BasedOn 1" />
                            <comboboxitem text="BasedOn 2" />
                          </cieecombobox>
                          <cieecombobox automationid="cboProgramType">
                            <comboboxitem text="ProgramType 1" />
                            <comboboxitem text="ProgramType 2" />
                            <comboboxitem text="ProgramType 3" />
                            <comboboxitem text="ProgramType 4" />
                          </cieecombobox>
                          <cieecombobox automationid="cboIsActive">
                            <comboboxitem text="Yes" />
                            <comboboxitem text="No" />
                          </cieecombobox>
                        </stackpanel>
                        <scrollviewer automationid="ScrollViewer">
                          <border>
                            <grid>
                              <scrollcontentpresenter name="ScrollContentPresenter">
                                <itemspresenter>
                                  <stackpanel>
                                    <c1comboboxitem>
                                      <grid name="Root">
                                        <contentpresenter>
                                          <textblock text="Internship" />
                                        </contentpresenter>
                                      </grid>
                                    </c1comboboxitem>
                                    <c1comboboxitem>
                                      <grid name="Root">
                                        <contentpresenter>
                                          <textblock text="Study" />
                                        </contentpresenter>
                                      </grid>
                                    </c1comboboxitem>
                                    <c1comboboxitem>
                                      <grid name="Root">
                                        <contentpresenter>
                                          <textblock text="Teach" />
                                        </contentpresenter>
                                      </grid>
                                    </c1comboboxitem>
                                    <c1comboboxitem>
                                      <grid name="Root">
                                        <contentpresenter>
                                          <textblock text="Work and Travel" />
                                        </contentpresenter>
                                      </grid>
                                    </c1comboboxitem>
                                  </stackpanel>
                                  <virtualizingstackpanel>
                                    <listboxitem>
                                      <contentcontrol name="contentControl">
                                        <contentpresenter>
                                          <contentpresenter name="contentPresenter">
                                            <listboxitem>
                                              <grid>
                                                <contentpresenter>
                                                  <grid>
                                                    <stackpanel>
                                                      <textblock text="Programs" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                    </stackpanel>
                                                  </grid>
                                                </contentpresenter>
                                              </grid>
                                            </listboxitem>
                                          </contentpresenter>
                                        </contentpresenter>
                                      </contentcontrol>
                                    </listboxitem>
                                    <listboxitem>
                                      <contentcontrol name="contentControl">
                                        <contentpresenter>
                                          <contentpresenter name="contentPresenter">
                                            <listboxitem>
                                              <grid>
                                                <contentpresenter>
                                                  <grid>
                                                    <stackpanel>
                                                      <textblock text="Program details" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                    </stackpanel>
                                                  </grid>
                                                </contentpresenter>
                                              </grid>
                                            </listboxitem>
                                          </contentpresenter>
                                        </contentpresenter>
                                      </contentcontrol>
                                    </listboxitem>
                                    <listboxitem>
                                      <contentcontrol name="contentControl">
                                        <contentpresenter>
                                          <contentpresenter name="contentPresenter">
                                            <listboxitem>
                                              <grid>
                                                <contentpresenter>
                                                  <grid>
                                                    <stackpanel>
                                                      <textblock text="Institutions" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="true" />
                                                      <checkbox ischecked="false" />
                                                    </stackpanel>
                                                  </grid>
                                                </contentpresenter>
                                              </grid>
                                            </listboxitem>
                                          </contentpresenter>
                                        </contentpresenter>
                                      </contentcontrol>
                                    </listboxitem>
                                    <listboxitem>
                                      <contentcontrol name="contentControl">
                                        <contentpresenter>
                                          <contentpresenter name="contentPresenter">
                                            <listboxitem>
                                              <grid>
                                                <contentpresenter>
                                                  <grid>
                                                    <stackpanel>
                                                      <textblock text="Templates" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                    </stackpanel>
                                                  </grid>
                                                </contentpresenter>
                                              </grid>
                                            </listboxitem>
                                          </contentpresenter>
                                        </contentpresenter>
                                      </contentcontrol>
                                    </listboxitem>
                                    <listboxitem>
                                      <contentcontrol name="contentControl">
                                        <contentpresenter>
                                          <contentpresenter name="contentPresenter">
                                            <listboxitem>
                                              <grid>
                                                <contentpresenter>
                                                  <grid>
                                                    <stackpanel>
                                                      <textblock text="Students" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                    </stackpanel>
                                                  </grid>
                                                </contentpresenter>
                                              </grid>
                                            </listboxitem>
                                          </contentpresenter>
                                        </contentpresenter>
                                      </contentcontrol>
                                    </listboxitem>
                                    <listboxitem>
                                      <contentcontrol name="contentControl">
                                        <contentpresenter>
                                          <contentpresenter name="contentPresenter">
                                            <listboxitem>
                                              <grid>
                                                <contentpresenter>
                                                  <grid>
                                                    <stackpanel>
                                                      <textblock text="Countries" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="true" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                    </stackpanel>
                                                  </grid>
                                                </contentpresenter>
                                              </grid>
                                            </listboxitem>
                                          </contentpresenter>
                                        </contentpresenter>
                                      </contentcontrol>
                                    </listboxitem>
                                    <listboxitem>
                                      <contentcontrol name="contentControl">
                                        <contentpresenter>
                                          <contentpresenter name="contentPresenter">
                                            <listboxitem>
                                              <grid>
                                                <contentpresenter>
                                                  <grid>
                                                    <stackpanel>
                                                      <textblock text="Flags" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                    </stackpanel>
                                                  </grid>
                                                </contentpresenter>
                                              </grid>
                                            </listboxitem>
                                          </contentpresenter>
                                        </contentpresenter>
                                      </contentcontrol>
                                    </listboxitem>
                                    <listboxitem>
                                      <contentcontrol name="contentControl">
                                        <contentpresenter>
                                          <contentpresenter name="contentPresenter">
                                            <listboxitem>
                                              <grid>
                                                <contentpresenter>
                                                  <grid>
                                                    <stackpanel>
                                                      <textblock text="Seasons" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="true" />
                                                    </stackpanel>
                                                  </grid>
                                                </contentpresenter>
                                              </grid>
                                            </listboxitem>
                                          </contentpresenter>
                                        </contentpresenter>
                                      </contentcontrol>
                                    </listboxitem>
                                    <listboxitem>
                                      <contentcontrol name="contentControl">
                                        <contentpresenter>
                                          <contentpresenter name="contentPresenter">
                                            <listboxitem>
                                              <grid>
                                                <contentpresenter>
                                                  <grid>
                                                    <stackpanel>
                                                      <textblock text="Statements" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="true" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="true" />
                                                    </stackpanel>
                                                  </grid>
                                                </contentpresenter>
                                              </grid>
                                            </listboxitem>
                                          </contentpresenter>
                                        </contentpresenter>
                                      </contentcontrol>
                                    </listboxitem>
                                    <listboxitem>
                                      <contentcontrol name="contentControl">
                                        <contentpresenter>
                                          <contentpresenter name="contentPresenter">
                                            <listboxitem>
                                              <grid>
                                                <contentpresenter>
                                                  <grid>
                                                    <stackpanel>
                                                      <textblock text="Change reasons" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="true" />
                                                      <checkbox ischecked="false" />
                                                      <checkbox ischecked="true" />
                                                    </stackpanel>
                                                  </grid>
                                                </contentpresenter>
                                              </grid>
                                            </listboxitem>
                                          </contentpresenter>
                                        </contentpresenter>
                                      </contentcontrol>
                                    </listboxitem>
                                  </virtualizingstackpanel>
                                </itemspresenter>
                              </scrollcontentpresenter>
                            </grid>
                          </border>
                        </scrollviewer>
                      </userroleedit>
                      <useredit>
                        <stackpanel>
                          <textbox automationid="txtFirstName" text="" />
                          <textbox automationid="txtLastName" text="" />
                          <textbox automationid="txtOfficePhone" text="" />
                          <textbox automationid="txtMobilePhone" text="" />
                          <textbox automationid="txtEmail" text="" />
                          <cieecombobox automationid="cboOrganization">
                            <comboboxitem text="Organization 1" />
                            <comboboxitem text="Organization 2" />
                          </cieecombobox>
                          <passwordbox automationid="txtPassword" password="" />
                          <passwordbox automationid="txtConfirmPass" password="" />
                          <cieecombobox automationid="cboProgramLocation">
                            <comboboxitem text="ProgramLocation 1" />
                            <comboboxitem text="ProgramLocation 2" />
                            <comboboxitem text="ProgramLocation 3" />
                            <comboboxitem text="ProgramLocation 4" />
                            <comboboxitem text="ProgramLocation 5" />
                            <comboboxitem text="ProgramLocation 6" />
                          </cieecombobox>
                        </stackpanel>
                      </useredit>
                      <templateedit>
                        <stackpanel>
                          <combobox automationid="cboFunctionalUnitType">
                            <comboboxitem text="FunctionalUnitType 1" />
                            <comboboxitem text="FunctionalUnitType 2" />
                            <comboboxitem text="FunctionalUnitType 3" />
                            <comboboxitem text="FunctionalUnitType 4" />
                            <comboboxitem text="FunctionalUnitType 5" />
                          </combobox>
                          <cieecombobox automationid="cboCompletionApplicationStatus">
                            <comboboxitem text="CompletionApplicationStatus 1" />
                            <comboboxitem text="CompletionApplicationStatus 2" />
                            <comboboxitem text="CompletionApplicationStatus 3" />
                            <comboboxitem text="CompletionApplicationStatus 4" />
                            <comboboxitem text="CompletionApplicationStatus 5" />
                          </cieecombobox>
                          <cieecombobox automationid="cboFieldType">
                            <comboboxitem text="FieldType 1" />
                            <comboboxitem text="FieldType 2" />
                            <comboboxitem text="FieldType 3" />
                            <comboboxitem text="FieldType 4" />
                            <comboboxitem text="FieldType 5" />
                            <comboboxitem text="FieldType 6" />
                            <comboboxitem text="FieldType 7" />
                            <comboboxitem text="FieldType 8" />
                          </cieecombobox>
                          <cieecombobox automationid="cboPropertyEditor">
                            <comboboxitem text="PropertyEditor 1" />
                            <comboboxitem text="PropertyEditor 2" />
                          </cieecombobox>
                          <cieecombobox automationid="cboAddressCountry">
                            <comboboxitem text="AddressCountry 1" />
                            <comboboxitem text="AddressCountry 2" />
                            <comboboxitem text="AddressCountry 3" />
                          </cieecombobox>
                        </stackpanel>
                        <wizardcontrol>
                          <grid>
                            <grid name="TemplateTop">
                              <border>
                                <contentpresenter name="ContentTop">
                                  <scrollviewer>
                                    <border>
                                      <grid>
                                        <scrollcontentpresenter name="ScrollContentPresenter">
                                          <grid>
                                            <sectioncontrol>
                                              <grid name="RootElement">
                                                <border>
                                                  <contentpresenter>
                                                    <informationcontrol>
                                                      <grid name="RootElement">
                                                        <grid name="innerElement">
                                                          <contentpresenter>
                                                            <validatorsdispatch name="valDispatchProperties">
                                                              <scrollviewer automationid="svProperties">
                                                                <border>
                                                                  <grid>
                                                                    <scrollcontentpresenter name="ScrollContentPresenter">
                                                                      <c1propertygrid>
                                                                        <grid>
                                                                          <scrollviewer>
                                                                            <border>
                                                                              <grid>
                                                                                <scrollcontentpresenter name="ScrollContentPresenter">
                                                                                  <stackpanel>
                                                                                    <itemscontrol name="Properties">
                                                                                      <itemspresenter>
                                                                                        <stackpanel>
                                                                                          <propertybox>
                                                                                            <grid name="Root">
                                                                                              <border name="EditorBorder">
                                                                                                <nullablestringeditor>
                                                                                                  <grid name="RootElement">
                                                                                                    <contentpresenter>
                                                                                                      <stringeditor text="" />
                                                                                                    </contentpresenter>
                                                                                                  </grid>
                                                                                                </nullablestringeditor>
                                                                                              </border>
                                                                                            </grid>
                                                                                          </propertybox>
                                                                                          <propertybox>
                                                                                            <grid name="Root">
                                                                                              <border name="EditorBorder">
                                                                                                <nullablestringeditor>
                                                                                                  <grid name="RootElement">
                                                                                                    <contentpresenter>
                                                                                                      <stringeditor text="" />
                                                                                                    </contentpresenter>
                                                                                                  </grid>
                                                                                                </nullablestringeditor>
                                                                                              </border>
                                                                                            </grid>
                                                                                          </propertybox>
                                                                                          <propertybox>
                                                                                            <grid name="Root">
                                                                                              <border name="EditorBorder">
                                                                                                <nullablestringeditor>
                                                                                                  <grid name="RootElement">
                                                                                                    <contentpresenter>
                                                                                                      <stringeditor text="" />
                                                                                                    </contentpresenter>
                                                                                                  </grid>
                                                                                                </nullablestringeditor>
                                                                                              </border>
                                                                                            </grid>
                                                                                          </propertybox>
                                                                                          <propertybox>
                                                                                            <grid name="Root">
                                                                                              <border name="EditorBorder">
                                                                                                <nullablestringeditor>
                                                                                                  <grid name="RootElement">
                                                                                                    <contentpresenter>
                                                                                                      <stringeditor text="" />
                                                                                                    </contentpresenter>
                                                                                                  </grid>
                                                                                                </nullablestringeditor>
                                                                                              </border>
                                                                                            </grid>
                                                                                          </propertybox>
                                                                                        </stackpanel>
                                                                                      </itemspresenter>
                                                                                    </itemscontrol>
                                                                                  </stackpanel>
                                                                                </scrollcontentpresenter>
                                                                              </grid>
                                                                            </border>
                                                                          </scrollviewer>
                                                                        </grid>
                                                                      </c1propertygrid>
                                                                    </scrollcontentpresenter>
                                                                  </grid>
                                                                </border>
                                                              </scrollviewer>
                                                            </validatorsdispatch>
                                                          </contentpresenter>
                                                        </grid>
                                                      </grid>
                                                    </informationcontrol>
                                                  </contentpresenter>
                                                </border>
                                              </grid>
                                            </sectioncontrol>
                                            <validatorsnotifycontrol name="valNotifyCtr">
                                              <contentpresenter>
                                                <validatorsdispatch name="valDispatch">
                                                  <sectioncontrol />
                                                  <sectioncontrol>
                                                    <grid name="RootElement">
                                                      <border>
                                                        <contentpresenter>
                                                          <stackpanel>
                                                            <genericvalidator>
                                                              <grid name="RootElement">
                                                                <grid>
                                                                  <border name="contentBorder">
                                                                    <contentpresenter>
                                                                      <textbox text="" />
                                                                    </contentpresenter>
                                                                  </border>
                                                                </grid>
                                                              </grid>
                                                            </genericvalidator>
                                                          </stackpanel>
                                                        </contentpresenter>
                                                      </border>
                                                    </grid>
                                                  </sectioncontrol>
                                                </validatorsdispatch>
                                              </contentpresenter>
                                            </validatorsnotifycontrol>
                                          </grid>
                                          <grid name="grdSetup">
                                            <validatorsnotifycontrol name="valNotifyCtrCanUpdateSameVersion">
                                              <contentpresenter>
                                                <stackpanel>
                                                  <genericvalidator />
                                                  <genericvalidator>
                                                    <grid name="RootElement">
                                                      <grid>
                                                        <border name="contentBorder">
                                                          <contentpresenter>
                                                            <textbox text="" />
                                                          </contentpresenter>
                                                        </border>
                                                      </grid>
                                                    </grid>
                                                  </genericvalidator>
                                                  <genericvalidator>
                                                    <grid name="RootElement">
                                                      <grid>
                                                        <border name="contentBorder">
                                                          <contentpresenter>
                                                            <textbox text="" />
                                                          </contentpresenter>
                                                        </border>
                                                      </grid>
                                                    </grid>
                                                  </genericvalidator>
                                                  <genericvalidator>
                                                    <grid name="RootElement">
                                                      <grid>
                                                        <border name="contentBorder">
                                                          <contentpresenter>
                                                            <textbox text="" />
                                                          </contentpresenter>
                                                        </border>
                                                      </grid>
                                                    </grid>
                                                  </genericvalidator>
                                                </stackpanel>
                                              </contentpresenter>
                                            </validatorsnotifycontrol>
                                          </grid>
                                        </scrollcontentpresenter>
                                      </grid>
                                    </border>
                                  </scrollviewer>
                                  <heirarichalelementorganizer name="elOrgTasks">
                                    <grid name="Root">
                                      <grid name="LayoutRoot">
                                        <grid />
                                        <grid>
                                          <informationcontrol>
                                            <grid name="RootElement">
                                              <grid name="innerElement">
                                                <contentpresenter>
                                                  <scrollviewer>
                                                    <border>
                                                      <grid>
                                                        <scrollcontentpresenter name="ScrollContentPresenter">
                                                          <radtreeview automationid="tvAvailableItems">
                                                            <grid name="RootElement">
                                                              <border>
                                                                <grid>
                                                                  <scrollviewer automationid="ScrollViewer">
                                                                    <border>
                                                                      <grid>
                                                                        <scrollcontentpresenter name="ScrollContentPresenter">
                                                                          <itemspresenter>
                                                                            <treeviewpanel>
                                                                              <radtreeviewitem header="Links">
                                                                                <grid name="RootElement">
                                                                                  <itemspresenter name="ItemsHost">
                                                                                    <treeviewpanel>
                                                                                      <radtreeviewitem header="Link20100901" />
                                                                                      <radtreeviewitem header="Link20100915" />
                                                                                      <radtreeviewitem header="Link20101019" />
                                                                                    </treeviewpanel>
                                                                                  </itemspresenter>
                                                                                </grid>
                                                                              </radtreeviewitem>
                                                                              <radtreeviewitem header="Uploads">
                                                                                <grid name="RootElement">
                                                                                  <itemspresenter name="ItemsHost">
                                                                                    <treeviewpanel>
                                                                                      <radtreeviewitem header="Signature" />
                                                                                      <radtreeviewitem header="Photo" />
                                                                                    </treeviewpanel>
                                                                                  </itemspresenter>
                                                                                </grid>
                                                                              </radtreeviewitem>
                                                                            </treeviewpanel>
                                                                          </itemspresenter>
                                                                        </scrollcontentpresenter>
                                                                      </grid>
                                                                    </border>
                                                                  </scrollviewer>
                                                                </grid>
                                                              </border>
                                                            </grid>
                                                          </radtreeview>
                                                        </scrollcontentpresenter>
                                                      </grid>
                                                    </border>
                                                  </scrollviewer>
                                                </contentpresenter>
                                              </grid>
                                            </grid>
                                          </informationcontrol>
                                        </grid>
                                      </grid>
                                    </grid>
                                  </heirarichalelementorganizer>
                                </contentpresenter>
                              </border>
                            </grid>
                          </grid>
                        </wizardcontrol>
                      </templateedit>
                      <programdetailsedit>
                        <border>
                          <labelwrappanel name="LabelWrapPanel">
                            <grid name="LayoutRoot">
                              <validatorsnotifycontrol name="ValidatorsNotifyControl">
                                <contentpresenter>
                                  <contentpresenter>
                                    <grid>
                                      <wizardcontrol>
                                        <grid>
                                          <grid name="TemplateTop">
                                            <border>
                                              <contentpresenter name="ContentTop">
                                                <stackpanel>
                                                  <informationcontrol>
                                                    <grid name="RootElement">
                                                      <grid name="innerElement">
                                                        <contentpresenter>
                                                          <checkbox automationid="chkIsActive" ischecked="false" />
                                                        </contentpresenter>
                                                      </grid>
                                                    </grid>
                                                  </informationcontrol>
                                                </stackpanel>
                                                <scrollviewer>
                                                  <border>
                                                    <grid>
                                                      <scrollcontentpresenter name="ScrollContentPresenter">
                                                        <stackpanel>
                                                          <stackpanel />
                                                          <stackpanel>
                                                            <nullvalidator>
                                                              <grid name="RootElement">
                                                                <grid>
                                                                  <border name="contentBorder">
                                                                    <contentpresenter>
                                                                      <datepicker>
                                                                        <grid name="Root">
                                                                          <datepickertextbox name="TextBox" text="" />
                                                                        </grid>
                                                                      </datepicker>
                                                                    </contentpresenter>
                                                                  </border>
                                                                </grid>
                                                              </grid>
                                                            </nullvalidator>
                                                            <nullvalidator>
                                                              <grid name="RootElement">
                                                                <grid>
                                                                  <border name="contentBorder">
                                                                    <contentpresenter>
                                                                      <datepicker>
                                                                        <grid name="Root">
                                                                          <datepickertextbox name="TextBox" text="" />
                                                                        </grid>
                                                                      </datepicker>
                                                                    </contentpresenter>
                                                                  </border>
                                                                </grid>
                                                              </grid>
                                                            </nullvalidator>
                                                          </stackpanel>
                                                        </stackpanel>
                                                      </scrollcontentpresenter>
                                                    </grid>
                                                  </border>
                                                </scrollviewer>
                                              </contentpresenter>
                                            </border>
                                          </grid>
                                        </grid>
                                      </wizardcontrol>
                                    </grid>
                                  </contentpresenter>
                                </contentpresenter>
                              </validatorsnotifycontrol>
                            </grid>
                          </labelwrappanel>
                        </border>
                        <stackpanel>
                          <cieecombobox automationid="cboProgramDirector">
                            <comboboxitem text="ProgramDirector 1" />
                            <comboboxitem text="ProgramDirector 2" />
                            <comboboxitem text="ProgramDirector 3" />
                            <comboboxitem text="ProgramDirector 4" />
                            <comboboxitem text="ProgramDirector 5" />
                            <comboboxitem text="ProgramDirector 6" />
                            <comboboxitem text="ProgramDirector 7" />
                            <comboboxitem text="ProgramDirector 8" />
                            <comboboxitem text="ProgramDirector 9" />
                            <comboboxitem text="ProgramDirector 10" />
                            <comboboxitem text="ProgramDirector 11" />
                          </cieecombobox>
                          <cieecombobox automationid="cboEnrollmentOfficer">
                            <comboboxitem text="EnrollmentOfficer 1" />
                            <comboboxitem text="EnrollmentOfficer 2" />
                            <comboboxitem text="EnrollmentOfficer 3" />
                            <comboboxitem text="EnrollmentOfficer 4" />
                            <comboboxitem text="EnrollmentOfficer 5" />
                            <comboboxitem text="EnrollmentOfficer 6" />
                            <comboboxitem text="EnrollmentOfficer 7" />
                            <comboboxitem text="EnrollmentOfficer 8" />
                            <comboboxitem text="EnrollmentOfficer 9" />
                            <comboboxitem text="EnrollmentOfficer 10" />
                            <comboboxitem text="EnrollmentOfficer 11" />
                          </cieecombobox>
                          <cieecombobox automationid="cboPersonalStatement">
                            <comboboxitem text="PersonalStatement 1" />
                            <comboboxitem text="PersonalStatement 2" />
                            <comboboxitem text="PersonalStatement 3" />
                          </cieecombobox>
                        </stackpanel>
                      </programdetailsedit>
                      <domesticinstitutionedit>
                        <border>
                          <labelwrappanel name="LabelWrapPanel">
                            <grid name="LayoutRoot">
                              <validatorsnotifycontrol name="ValidatorsNotifyControl">
                                <contentpresenter>
                                  <contentpresenter>
                                    <grid>
                                      <wizardcontrol>
                                        <grid>
                                          <grid name="TemplateTop">
                                            <border>
                                              <contentpresenter name="ContentTop">
                                                <domesticinstitutionsbilling name="ucBilling">
                                                  <grid name="LayoutRoot">
                                                    <validatorsnotifycontrol name="valNotifyBilling">
                                                      <contentpresenter>
                                                        <grid>
                                                          <sectioncontrol />
                                                          <sectioncontrol>
                                                            <grid name="RootElement">
                                                              <border>
                                                                <contentpresenter>
                                                                  <scrollviewer>
                                                                    <border>
                                                                      <grid>
                                                                        <scrollcontentpresenter name="ScrollContentPresenter">
                                                                          <stackpanel>
                                                                            <c1datagrid name="dgDomesticInstitutionsBilling">
                                                                              <border>
                                                                                <grid>
                                                                                  <grid name="GridControl">
                                                                                    <border name="GridContent">
                                                                                      <grid name="Root">
                                                                                        <datagridmainpanel name="Body">
                                                                                          <datagridrowpresenter>
                                                                                            <grid name="Root">
                                                                                              <datagridcellspanel name="Cells">
                                                                                                <datagridcellpresenter />
                                                                                                <datagridcellpresenter />
                                                                                                <datagridcellpresenter>
                                                                                                  <grid>
                                                                                                    <grid>
                                                                                                      <contentpresenter>
                                                                                                        <informationcontrol>
                                                                                                          <grid name="RootElement">
                                                                                                            <grid name="innerElement">
                                                                                                              <contentpresenter>
                                                                                                                <checkbox automationid="chkSchool" ischecked="true" />
                                                                                                              </contentpresenter>
                                                                                                            </grid>
                                                                                                          </grid>
                                                                                                        </informationcontrol>
                                                                                                      </contentpresenter>
                                                                                                    </grid>
                                                                                                  </grid>
                                                                                                </datagridcellpresenter>
                                                                                              </datagridcellspanel>
                                                                                            </grid>
                                                                                          </datagridrowpresenter>
                                                                                          <datagridrowpresenter />
                                                                                          <datagridrowpresenter />
                                                                                          <datagridrowpresenter />
                                                                                          <datagridrowpresenter>
                                                                                            <grid name="Root">
                                                                                              <datagridcellspanel name="Cells">
                                                                                                <datagridcellpresenter />
                                                                                                <datagridcellpresenter />
                                                                                                <datagridcellpresenter>
                                                                                                  <grid>
                                                                                                    <grid>
                                                                                                      <contentpresenter>
                                                                                                        <informationcontrol>
                                                                                                          <grid name="RootElement">
                                                                                                            <grid name="innerElement">
                                                                                                              <contentpresenter>
                                                                                                                <checkbox automationid="chkSchool" ischecked="false" />
                                                                                                              </contentpresenter>
                                                                                                            </grid>
                                                                                                          </grid>
                                                                                                        </informationcontrol>
                                                                                                      </contentpresenter>
                                                                                                    </grid>
                                                                                                  </grid>
                                                                                                </datagridcellpresenter>
                                                                                              </datagridcellspanel>
                                                                                            </grid>
                                                                                          </datagridrowpresenter>
                                                                                        </datagridmainpanel>
                                                                                      </grid>
                                                                                    </border>
                                                                                  </grid>
                                                                                </grid>
                                                                              </border>
                                                                            </c1datagrid>
                                                                          </stackpanel>
                                                                        </scrollcontentpresenter>
                                                                      </grid>
                                                                    </border>
                                                                  </scrollviewer>
                                                                </contentpresenter>
                                                              </border>
                                                            </grid>
                                                          </sectioncontrol>
                                                        </grid>
                                                      </contentpresenter>
                                                    </validatorsnotifycontrol>
                                                  </grid>
                                                </domesticinstitutionsbilling>
                                                <domesticinstitutionseditgeneral name="ucGeneral">
                                                  <grid name="LayoutRoot">
                                                    <validatorsnotifycontrol name="valNotifyGeneral">
                                                      <contentpresenter>
                                                        <grid>
                                                          <stackpanel>
                                                            <informationcontrol>
                                                              <grid name="RootElement">
                                                                <grid name="innerElement">
                                                                  <contentpresenter>
                                                                    <checkbox ischecked="false" />
                                                                  </contentpresenter>
                                                                </grid>
                                                              </grid>
                                                            </informationcontrol>
                                                          </stackpanel>
                                                        </grid>
                                                      </contentpresenter>
                                                    </validatorsnotifycontrol>
                                                  </grid>
                                                </domesticinstitutionseditgeneral>
                                                <domesticinstitutionsprogram name="ucPrograms">
                                                  <grid name="LayoutRoot">
                                                    <validatorsnotifycontrol name="valNotifyProgram">
                                                      <contentpresenter>
                                                        <grid>
                                                          <grid />
                                                          <grid />
                                                          <grid>
                                                            <itemscontrol name="chkSeasons">
                                                              <itemspresenter>
                                                                <wrappanel name="wpPanel">
                                                                  <contentpresenter>
                                                                    <checkbox ischecked="false" />
                                                                  </contentpresenter>
                                                                  <contentpresenter>
                                                                    <checkbox ischecked="true" />
                                                                  </contentpresenter>
                                                                  <contentpresenter>
                                                                    <checkbox ischecked="false" />
                                                                  </contentpresenter>
                                                                  <contentpresenter>
                                                                    <checkbox ischecked="true" />
                                                                  </contentpresenter>
                                                                  <contentpresenter>
                                                                    <checkbox ischecked="false" />
                                                                  </contentpresenter>
                                                                  <contentpresenter>
                                                                    <checkbox ischecked="true" />
                                                                  </contentpresenter>
                                                                </wrappanel>
                                                              </itemspresenter>
                                                            </itemscontrol>
                                                          </grid>
                                                        </grid>
                                                      </contentpresenter>
                                                    </validatorsnotifycontrol>
                                                  </grid>
                                                </domesticinstitutionsprogram>
                                              </contentpresenter>
                                            </border>
                                          </grid>
                                        </grid>
                                      </wizardcontrol>
                                    </grid>
                                  </contentpresenter>
                                </contentpresenter>
                              </validatorsnotifycontrol>
                            </grid>
                          </labelwrappanel>
                        </border>
                        <stackpanel>
                          <textbox automationid="txtAddressLine1" text="" />
                          <textbox automationid="txtPostalCode" text="" />
                          <textbox automationid="txtCity" text="" />
                          <cieecombobox automationid="cboAddressState">
                            <comboboxitem text="Alabama" />
                            <comboboxitem text="Alaska" />
                            <comboboxitem text="Arizona" />
                            <comboboxitem text="Arkansas" />
                            <comboboxitem text="California" />
                            <comboboxitem text="Colorado" />
                            <comboboxitem text="Connecticut" />
                            <comboboxitem text="Delaware" />
                            <comboboxitem text="Florida" />
                            <comboboxitem text="Georgia" />
                            <comboboxitem text="Hawaii" />
                            <comboboxitem text="Idaho" />
                            <comboboxitem text="Illinois" />
                            <comboboxitem text="Indiana" />
                            <comboboxitem text="Iowa" />
                            <comboboxitem text="Kansas" />
                            <comboboxitem text="Kentucky" />
                            <comboboxitem text="Louisiana" />
                            <comboboxitem text="Maine" />
                            <comboboxitem text="Maryland" />
                          </cieecombobox>
                          <checkbox automationid="chkManagePrograms" ischecked="true" />
                          <checkbox automationid="chkManageBilling" ischecked="false" />
                        </stackpanel>
                      </domesticinstitutionedit>
                      <personalstatementedit>
                        <validatorsnotifycontrol name="valNotifyPersonalStatement">
                          <contentpresenter>
                            <validatorsdispatch name="valDispatch">
                              <grid name="LayoutRoot">
                                <stackpanel>
                                  <genericvalidator name="valStatementContent">
                                    <grid name="RootElement">
                                      <grid>
                                        <border name="contentBorder">
                                          <contentpresenter>
                                            <cieerichtextbox name="rtbStatementContent">
                                              <border>
                                                <grid>
                                                  <radrichtextbox name="rtbText">
                                                    <border>
                                                      <grid>
                                                        <contentcontrol name="ViewPresenter">
                                                          <contentpresenter>
                                                            <documentweblayoutpresenter>
                                                              <border>
                                                                <grid>
                                                                  <contentpresenter>
                                                                    <canvas>
                                                                      <uilayer />
                                                                      <uilayer>
                                                                        <contentpresenter>
                                                                          <canvas>
                                                                            <caret text="" />
                                                                          </canvas>
                                                                        </contentpresenter>
                                                                      </uilayer>
                                                                    </canvas>
                                                                  </contentpresenter>
                                                                </grid>
                                                              </border>
                                                            </documentweblayoutpresenter>
                                                          </contentpresenter>
                                                        </contentcontrol>
                                                      </grid>
                                                    </border>
                                                  </radrichtextbox>
                                                </grid>
                                              </border>
                                            </cieerichtextbox>
                                          </contentpresenter>
                                        </border>
                                      </grid>
                                    </grid>
                                  </genericvalidator>
                                </stackpanel>
                              </grid>
                            </validatorsdispatch>
                          </contentpresenter>
                        </validatorsnotifycontrol>
                        <stackpanel>
                          <textbox automationid="txtTitle" text="" />
                          <combobox automationid="cboProgramType">
                            <comboboxitem text="ProgramType 1" />
                            <comboboxitem text="ProgramType 2" />
                            <comboboxitem text="ProgramType 3" />
                            <comboboxitem text="ProgramType 4" />
                          </combobox>
                        </stackpanel>
                      </personalstatementedit>
                      <seasonedit>
                        <validatorsnotifycontrol name="valNotifySeason">
                          <contentpresenter>
                            <validatorsdispatch name="valDispatch">
                              <grid>
                                <scrollviewer>
                                  <border>
                                    <grid>
                                      <scrollcontentpresenter name="ScrollContentPresenter">
                                        <stackpanel>
                                          <genericvalidator />
                                          <genericvalidator>
                                            <grid name="RootElement">
                                              <grid>
                                                <border name="contentBorder">
                                                  <contentpresenter>
                                                    <textbox text="" />
                                                  </contentpresenter>
                                                </border>
                                              </grid>
                                            </grid>
                                          </genericvalidator>
                                          <genericvalidator />
                                          <genericvalidator>
                                            <grid name="RootElement">
                                              <grid>
                                                <border name="contentBorder">
                                                  <contentpresenter>
                                                    <textbox text="" />
                                                  </contentpresenter>
                                                </border>
                                              </grid>
                                            </grid>
                                          </genericvalidator>
                                        </stackpanel>
                                      </scrollcontentpresenter>
                                    </grid>
                                  </border>
                                </scrollviewer>
                              </grid>
                            </validatorsdispatch>
                          </contentpresenter>
                        </validatorsnotifycontrol>
                      </seasonedit>
                      <countryedit>
                        <validatorsnotifycontrol name="valNotifyCountry">
                          <contentpresenter>
                            <validatorsdispatch name="valDispatch">
                              <grid>
                                <scrollviewer>
                                  <border>
                                    <grid>
                                      <scrollcontentpresenter name="ScrollContentPresenter">
                                        <stackpanel>
                                          <stringvalidator>
                                            <grid name="RootElement">
                                              <grid>
                                                <border name="contentBorder">
                                                  <contentpresenter>
                                                    <textbox text="" />
                                                  </contentpresenter>
                                                </border>
                                              </grid>
                                            </grid>
                                          </stringvalidator>
                                          <stringvalidator>
                                            <grid name="RootElement">
                                              <grid>
                                                <border name="contentBorder">
                                                  <contentpresenter>
                                                    <textbox text="" />
                                                  </contentpresenter>
                                                </border>
                                              </grid>
                                            </grid>
                                          </stringvalidator>
                                          <stringvalidator>
                                            <grid name="RootElement">
                                              <grid>
                                                <border name="contentBorder">
                                                  <contentpresenter>
                                                    <textbox text="" />
                                                  </contentpresenter>
                                                </border>
                                              </grid>
                                            </grid>
                                          </stringvalidator>
                                          <stringvalidator>
                                            <grid name="RootElement">
                                              <grid>
                                                <border name="contentBorder">
                                                  <contentpresenter>
                                                    <textbox text="" />
                                                  </contentpresenter>
                                                </border>
                                              </grid>
                                            </grid>
                                          </stringvalidator>
                                        </stackpanel>
                                      </scrollcontentpresenter>
                                    </grid>
                                  </border>
                                </scrollviewer>
                              </grid>
                            </validatorsdispatch>
                          </contentpresenter>
                        </validatorsnotifycontrol>
                        <stackpanel>
                          <checkbox automationid="chkCountryOfBirth" ischecked="false" />
                          <checkbox automationid="chkCountryOfResidence" ischecked="true" />
                          <checkbox automationid="chkCountryOfCitizenship" ischecked="false" />
                        </stackpanel>
                      </countryedit>
                      <programedit>
                        <validatorsnotifycontrol name="valNotifyProgram">
                          <contentpresenter>
                            <validatorsdispatch name="valDispatch">
                              <grid>
                                <tabcontrol automationid="tabProgram">
                                  <grid>
                                    <grid name="TemplateTop">
                                      <border>
                                        <contentpresenter name="ContentTop">
                                          <scrollviewer>
                                            <border>
                                              <grid>
                                                <scrollcontentpresenter name="ScrollContentPresenter">
                                                  <grid>
                                                    <stackpanel>
                                                      <informationcontrol />
                                                      <informationcontrol>
                                                        <grid name="RootElement">
                                                          <grid name="innerElement">
                                                            <contentpresenter>
                                                              <checkbox ischecked="false" />
                                                            </contentpresenter>
                                                          </grid>
                                                        </grid>
                                                      </informationcontrol>
                                                      <informationcontrol>
                                                        <grid name="RootElement">
                                                          <grid name="innerElement">
                                                            <contentpresenter>
                                                              <checkbox ischecked="true" />
                                                            </contentpresenter>
                                                          </grid>
                                                        </grid>
                                                      </informationcontrol>
                                                    </stackpanel>
                                                    <stringvalidator />
                                                    <stringvalidator />
                                                    <stringvalidator>
                                                      <grid name="RootElement">
                                                        <grid>
                                                          <border name="contentBorder">
                                                            <contentpresenter>
                                                              <textbox text="" />
                                                            </contentpresenter>
                                                          </border>
                                                        </grid>
                                                      </grid>
                                                    </stringvalidator>
                                                    <stringvalidator />
                                                    <stringvalidator>
                                                      <grid name="RootElement">
                                                        <grid>
                                                          <border name="contentBorder">
                                                            <contentpresenter>
                                                              <textbox text="" />
                                                            </contentpresenter>
                                                          </border>
                                                        </grid>
                                                      </grid>
                                                    </stringvalidator>
                                                  </grid>
                                                </scrollcontentpresenter>
                                              </grid>
                                            </border>
                                          </scrollviewer>
                                        </contentpresenter>
                                      </border>
                                    </grid>
                                  </grid>
                                </tabcontrol>
                              </grid>
                            </validatorsdispatch>
                          </contentpresenter>
                        </validatorsnotifycontrol>
                        <stackpanel>
                          <textbox automationid="txtLongName" text="" />
                          <textbox automationid="txtAbbreviation" text="" />
                          <cieecombobox automationid="cboSemester">
                            <comboboxitem text="Semester 1" />
                            <comboboxitem text="Semester 2" />
                          </cieecombobox>
                          <cieecombobox automationid="cboSession">
                            <comboboxitem text="Session 1" />
                            <comboboxitem text="Session 2" />
                          </cieecombobox>
                          <checkbox automationid="chkIsBillingReady" ischecked="true" />
                        </stackpanel>
                      </programedit>
                      <readingsedit>
                        <stackpanel>
                          <textbox automationid="txtLocation" text="" />
                        </stackpanel>
                      </readingsedit>
                    </contentpresenter>
                  </border>
                </border>
              </grid>
            </grid>
          </functionsetcontrolwindow>
          <multiselectboxextensionwindow isopen="true">
            <grid name="VisualRoot">
              <grid />
              <grid />
              <grid />
              <grid>
                <border name="innerShape">
                  <border>
                    <contentpresenter name="ContentElement">
                      <grid>
                        <grid>
                          <textbox automationid="txtKeyWord" text="" />
                        </grid>
                      </grid>
                    </contentpresenter>
                  </border>
                </border>
              </grid>
            </grid>
          </multiselectboxextensionwindow>
        </canvas>
      </object>
    </div>
  </body>
</html>
