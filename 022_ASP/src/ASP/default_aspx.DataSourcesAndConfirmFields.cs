/*
 * Builds the server controls for one region of the booking page: a hidden field, a SQL data
 * source, an object data source for courts, and a confirmation popup. The popup is a table of
 * caption labels and value labels, plus Cancel and OK buttons. Each builder creates one control,
 * sets its properties, stores it in the page field of the same name where one exists, and returns
 * it to its caller. The popup's client script copies the user's current choices into the value
 * labels and stores the court ID in a plain hidden input. The OK script reads that ID back and
 * starts a callback on cbPanel.
 */
#pragma warning disable 1591

namespace ASP {
    
    
    /// <summary>
    ///default_aspx 的类
    ///</summary>
    public partial class default_aspx : global::CalleRio.Default, global::System.Web.SessionState.IRequiresSessionState, global::System.Web.IHttpAsyncHandler, global::System.Web.IHttpHandler {
        
        #region 控件
        /// <summary>
        /// Creates the server-side hidden field HiddenField1, which is separate from the plain
        /// Hidden1 input that the popup scripts use. The DebuggerNonUserCode attribute, repeated on
        /// every builder here, makes the debugger step over these methods by default.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.HiddenField __BuildControlHiddenField1() {
            global::System.Web.UI.WebControls.HiddenField @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.HiddenField();
            // Storing the instance in the HiddenField1 field is what lets other page code read or
            // set its Value; later builders that assign a field follow the same rule.
            this.HiddenField1 = @__ctrl;
            @__ctrl.ID = "HiddenField1";
            // Every builder passes its new control to __PageInspector_SetTraceData just before
            // returning. The numeric arguments differ per control and are kept exactly as written.
            __PageInspector_SetTraceData(@__ctrl, null, 72261, 52, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Returns static markup that closes a paragraph and adds line breaks and indentation;
        /// literals like this carry the page HTML between server controls.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control209() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                            </p>\r\n\r\n                            ");
            __PageInspector_SetTraceData(@__ctrl, null, 72313, 66, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds SqlDataSource1, which reads every column of every row in the WebBookingsOnline
        /// table. No parameters or filter are set, so each select returns the whole table.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.SqlDataSource __BuildControlSqlDataSource1() {
            global::System.Web.UI.WebControls.SqlDataSource @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.SqlDataSource();
            this.SqlDataSource1 = @__ctrl;
            @__ctrl.ID = "SqlDataSource1";
            @__ctrl.SelectCommand = "SELECT * FROM [WebBookingsOnline]";
            // Looks up the connection string by the name VDBConnectionString2 in the application's
            // connectionStrings configuration. Renaming that entry breaks this lookup and the one
            // on the next statement.
            @__ctrl.ConnectionString = System.Convert.ToString(System.Web.Compilation.ConnectionStringsExpressionBuilder.GetConnectionString("VDBConnectionString2"), System.Globalization.CultureInfo.CurrentCulture);
            // The provider name comes from the same configuration entry, so the connection string
            // and the ADO.NET provider always stay paired.
            @__ctrl.ProviderName = System.Convert.ToString(System.Web.Compilation.ConnectionStringsExpressionBuilder.GetConnectionStringProviderName("VDBConnectionString2"), System.Globalization.CultureInfo.CurrentCulture);
            __PageInspector_SetTraceData(@__ctrl, null, 72379, 296, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace-only markup that separates the two data sources in the rendered output.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control210() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n                            ");
            __PageInspector_SetTraceData(@__ctrl, null, 72675, 32, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Single delete parameter p1, typed Int32 so the incoming value is converted to an integer
        /// before the delete method is called.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control212() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p1";
            @__ctrl.Type = System.TypeCode.Int32;
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the collection it is given with the one delete parameter. ObjectDataSourceCourts
        /// passes its DeleteParameters here, so Delete receives only p1.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control211(global::System.Web.UI.WebControls.ParameterCollection __ctrl) {
            global::System.Web.UI.WebControls.Parameter parameter1;
            parameter1 = this.__BuildControl__control212();
            __ctrl.Add(parameter1);
        }
        
        /// <summary>
        /// First update parameter, p1, an Int32. Its name and type match the p1 used for delete and
        /// insert.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control214() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p1";
            @__ctrl.Type = System.TypeCode.Int32;
            return @__ctrl;
        }
        
        /// <summary>
        /// p2 is the only String parameter in the update and insert sets; the others are Int32 or
        /// Boolean.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control215() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p2";
            @__ctrl.Type = System.TypeCode.String;
            return @__ctrl;
        }
        
        /// <summary>
        /// p3 is typed Boolean, so a submitted value such as "true" is converted to a bool before
        /// it reaches the update method.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control216() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p3";
            @__ctrl.Type = System.TypeCode.Boolean;
            return @__ctrl;
        }
        
        /// <summary>
        /// p4, an Int32, is the same in the update and insert sets.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control217() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p4";
            @__ctrl.Type = System.TypeCode.Int32;
            return @__ctrl;
        }
        
        /// <summary>
        /// p5, the second Boolean parameter, is converted the same way as p3.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control218() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p5";
            @__ctrl.Type = System.TypeCode.Boolean;
            return @__ctrl;
        }
        
        /// <summary>
        /// p6 is an Int32 and is the last parameter shared by the update and insert sets.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control219() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p6";
            @__ctrl.Type = System.TypeCode.Int32;
            return @__ctrl;
        }
        
        /// <summary>
        /// p7 appears only in the update set. This gives Update one more argument than Insert,
        /// seven against six.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control220() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p7";
            @__ctrl.Type = System.TypeCode.Int32;
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills UpdateParameters with p1 to p7 in the order Int32, String, Boolean, Int32,
        /// Boolean, Int32, Int32. Adding, removing or retyping one here requires the Update method
        /// on the adapter type to change in the same way.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control213(global::System.Web.UI.WebControls.ParameterCollection __ctrl) {
            global::System.Web.UI.WebControls.Parameter parameter1;
            parameter1 = this.__BuildControl__control214();
            __ctrl.Add(parameter1);
            global::System.Web.UI.WebControls.Parameter parameter2;
            parameter2 = this.__BuildControl__control215();
            __ctrl.Add(parameter2);
            global::System.Web.UI.WebControls.Parameter parameter3;
            parameter3 = this.__BuildControl__control216();
            __ctrl.Add(parameter3);
            global::System.Web.UI.WebControls.Parameter parameter4;
            parameter4 = this.__BuildControl__control217();
            __ctrl.Add(parameter4);
            global::System.Web.UI.WebControls.Parameter parameter5;
            parameter5 = this.__BuildControl__control218();
            __ctrl.Add(parameter5);
            global::System.Web.UI.WebControls.Parameter parameter6;
            parameter6 = this.__BuildControl__control219();
            __ctrl.Add(parameter6);
            global::System.Web.UI.WebControls.Parameter parameter7;
            parameter7 = this.__BuildControl__control220();
            __ctrl.Add(parameter7);
        }
        
        /// <summary>
        /// Insert parameter p1, an Int32, matching p1 of the update set.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control222() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p1";
            @__ctrl.Type = System.TypeCode.Int32;
            return @__ctrl;
        }
        
        /// <summary>
        /// Insert parameter p2, a String.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control223() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p2";
            @__ctrl.Type = System.TypeCode.String;
            return @__ctrl;
        }
        
        /// <summary>
        /// Insert parameter p3, a Boolean.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control224() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p3";
            @__ctrl.Type = System.TypeCode.Boolean;
            return @__ctrl;
        }
        
        /// <summary>
        /// Insert parameter p4, an Int32.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control225() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p4";
            @__ctrl.Type = System.TypeCode.Int32;
            return @__ctrl;
        }
        
        /// <summary>
        /// Insert parameter p5, a Boolean.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control226() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p5";
            @__ctrl.Type = System.TypeCode.Boolean;
            return @__ctrl;
        }
        
        /// <summary>
        /// Insert parameter p6, an Int32.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.Parameter __BuildControl__control227() {
            global::System.Web.UI.WebControls.Parameter @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.Parameter();
            @__ctrl.Name = "p6";
            @__ctrl.Type = System.TypeCode.Int32;
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills InsertParameters with p1 to p6. These have the same names and types as the first
        /// six update parameters, with no p7.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control221(global::System.Web.UI.WebControls.ParameterCollection __ctrl) {
            global::System.Web.UI.WebControls.Parameter parameter1;
            parameter1 = this.__BuildControl__control222();
            __ctrl.Add(parameter1);
            global::System.Web.UI.WebControls.Parameter parameter2;
            parameter2 = this.__BuildControl__control223();
            __ctrl.Add(parameter2);
            global::System.Web.UI.WebControls.Parameter parameter3;
            parameter3 = this.__BuildControl__control224();
            __ctrl.Add(parameter3);
            global::System.Web.UI.WebControls.Parameter parameter4;
            parameter4 = this.__BuildControl__control225();
            __ctrl.Add(parameter4);
            global::System.Web.UI.WebControls.Parameter parameter5;
            parameter5 = this.__BuildControl__control226();
            __ctrl.Add(parameter5);
            global::System.Web.UI.WebControls.Parameter parameter6;
            parameter6 = this.__BuildControl__control227();
            __ctrl.Add(parameter6);
        }
        
        /// <summary>
        /// Builds ObjectDataSourceCourts. At run time it creates the type named in TypeName and
        /// calls its GetData, Insert, Update and Delete methods, passing the parameter sets filled
        /// by the helper methods above.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.WebControls.ObjectDataSource __BuildControlObjectDataSourceCourts() {
            global::System.Web.UI.WebControls.ObjectDataSource @__ctrl;
            @__ctrl = new global::System.Web.UI.WebControls.ObjectDataSource();
            this.ObjectDataSourceCourts = @__ctrl;
            @__ctrl.ID = "ObjectDataSourceCourts";
            @__ctrl.DeleteMethod = "Delete";
            @__ctrl.InsertMethod = "Insert";
            // Old-value parameter names are built from this pattern, so a key named p1 is passed
            // as original_p1. The adapter's method signatures must accept the names this produces.
            @__ctrl.OldValuesParameterFormatString = "original_{0}";
            @__ctrl.SelectMethod = "GetData";
            // TypeName is a plain string that is resolved only at run time. A rename of the
            // adapter class or its namespace is not caught at build time and fails when the data
            // source first runs.
            @__ctrl.TypeName = "CalleRio.tortaTraDataSet1TableAdapters.CourtsTableAdapter";
            @__ctrl.UpdateMethod = "Update";
            // Each collection is filled by its own helper: delete gets one parameter, update gets
            // seven, insert gets six.
            this.__BuildControl__control211(@__ctrl.DeleteParameters);
            this.__BuildControl__control213(@__ctrl.UpdateParameters);
            this.__BuildControl__control221(@__ctrl.InsertParameters);
            __PageInspector_SetTraceData(@__ctrl, null, 72707, 1811, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace markup placed after the courts data source.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control228() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n                            ");
            __PageInspector_SetTraceData(@__ctrl, null, 74518, 32, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Sets the PopUp client event, which runs in the browser each time the confirmation popup
        /// opens. Because it fills the labels at that moment, they always show the choices made
        /// just before the popup opened.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control229(DevExpress.Web.ASPxPopupControl.PopupControlClientSideEvents __ctrl) {
            // The script reads dateEditViewDate, cbCourtRequested, groupsTabControl, cbStartTime
            // and cbBookingLength by their client names. groupName is first set from the court
            // combo text and then replaced by the active tab's text, so confirmGroupName shows the
            // tab text. The court's value, not its text, goes into Hidden1 for the OK button to
            // send.
            __ctrl.PopUp = "function(s, e) {\r\n        var bookingDate=dateEditViewDate.GetText();\r\n        confirmBookingDate2.SetText(bookingDate);\r\n        var court=cbCourtRequested.GetText();\r\n        var groupName = cbCourtRequested.GetText();\r\n        var courtID = cbCourtRequested.GetValue();\r\n        var activeTab = groupsTabControl.GetActiveTab();\r\n        var groupName = activeTab.GetText();\r\n        confirmCourtName2.SetText(court);\r\n        confirmGroupName.SetText(groupName);\r\n        var start=cbStartTime.GetText();\r\n        confirmStartTime2.SetText(start);\r\n        var lengthBooking=cbBookingLength.GetText();\r\n        confirmBookingLength2.SetText(lengthBooking);\r\n        document.getElementById('Hidden1').value=courtID;\r\n         }";
        }
        
        /// <summary>
        /// Sets the background colour of the popup's modal backdrop to white.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control230(DevExpress.Web.ASPxPopupControl.PopupControlModalBackgroundStyle __ctrl) {
            __ctrl.BackColor = global::System.Drawing.Color.White;
        }
        
        /// <summary>
        /// Opens the confirmation table, 322px wide with a yellow background. Each following row
        /// pairs a bold caption label with a value label.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control232() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                        <table style=\"width: 322px; background-color: #FFFF00\">\r\n                                            <tr>\r\n                                                <td>\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 76283, 255, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Caption label for the date row. Its text is fixed, and the width of 120px lines up all
        /// caption cells.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblconfirmBookingDate() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblconfirmBookingDate = @__ctrl;
            // The stylesheet skin and theme are applied before the ID and properties are set. As a
            // result, the explicit values below override the theme instead of being overwritten by
            // it; the other labels and buttons use the same order.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "lblconfirmBookingDate";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Date Requested:";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(120D, System.Web.UI.WebControls.UnitType.Pixel);
            __PageInspector_SetTraceData(@__ctrl, null, 76538, 238, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control233() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                                <td>\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 76776, 163, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Value label for the date. It starts empty and is filled only by the popup's PopUp script
        /// through SetText.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlconfirmBookingDate2() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.confirmBookingDate2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "confirmBookingDate2";
            @__ctrl.AssociatedControlID = "confirmBookingDate";
            // The client instance name is the global script name used in
            // confirmBookingDate2.SetText. Changing it without changing the PopUp script leaves
            // the date blank.
            @__ctrl.ClientInstanceName = "confirmBookingDate2";
            __PageInspector_SetTraceData(@__ctrl, null, 76939, 264, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control234() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Ends the date row and opens the group row.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                            </tr>\r\n                                            <tr>\r\n                                                <td>\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 77203, 264, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Caption label for the group row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblconfirmGroupName() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblconfirmGroupName = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "lblconfirmGroupName";
            @__ctrl.AssociatedControlID = "tbConfirmCourtName";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Group Requested:";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(120D, System.Web.UI.WebControls.UnitType.Pixel);
            __PageInspector_SetTraceData(@__ctrl, null, 77467, 278, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control235() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                                <td>\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 77745, 163, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Value label that receives the group name from the PopUp script.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlconfirmGroupName() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.confirmGroupName = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "confirmGroupName";
            @__ctrl.AssociatedControlID = "confirmCourtName";
            // Must match the confirmGroupName reference in the PopUp script.
            @__ctrl.ClientInstanceName = "confirmGroupName";
            __PageInspector_SetTraceData(@__ctrl, null, 77908, 256, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control236() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // Ends the group row and opens the facility row.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                            </tr>\r\n                                            <tr>\r\n                                                <td>\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 78164, 264, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Caption label for the facility row, showing "Facility Requested:".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblconfirmCourtName() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblconfirmCourtName = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "lblconfirmCourtName";
            @__ctrl.AssociatedControlID = "tbConfirmCourtName";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Facility Requested:";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(120D, System.Web.UI.WebControls.UnitType.Pixel);
            __PageInspector_SetTraceData(@__ctrl, null, 78428, 281, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control237() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                                <td>\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 78709, 163, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Value label that receives the text of cbCourtRequested when the popup opens.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlconfirmCourtName2() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.confirmCourtName2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "confirmCourtName2";
            @__ctrl.AssociatedControlID = "confirmCourtName";
            // Must match the confirmCourtName2 reference in the PopUp script.
            @__ctrl.ClientInstanceName = "confirmCourtName2";
            __PageInspector_SetTraceData(@__ctrl, null, 78872, 258, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control238() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                            </tr>\r\n                                            <tr>\r\n                                                <td>\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 79130, 264, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Caption label for the start time row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblconfirmStartTime() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblconfirmStartTime = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "lblconfirmStartTime";
            @__ctrl.AssociatedControlID = "tbConfirmStartTime";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Start Time:";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(120D, System.Web.UI.WebControls.UnitType.Pixel);
            __PageInspector_SetTraceData(@__ctrl, null, 79394, 273, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control239() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                                <td>\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 79667, 163, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Value label that receives the text of cbStartTime.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlconfirmStartTime2() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.confirmStartTime2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "confirmStartTime2";
            @__ctrl.AssociatedControlID = "confirmStartTime";
            // Must match the confirmStartTime2 reference in the PopUp script.
            @__ctrl.ClientInstanceName = "confirmStartTime2";
            __PageInspector_SetTraceData(@__ctrl, null, 79830, 258, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control240() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                            </tr>\r\n                                            <tr>\r\n                                                <td>\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 80088, 264, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Caption label for the booking length row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblconfirmBookingLength() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblconfirmBookingLength = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "lblconfirmBookingLength";
            @__ctrl.AssociatedControlID = "tbConfirmBookingLength";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Booking Length:";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(120D, System.Web.UI.WebControls.UnitType.Pixel);
            __PageInspector_SetTraceData(@__ctrl, null, 80352, 285, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control241() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                                <td>\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 80637, 163, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Value label that shows the display text of cbBookingLength. The OK script sends the
        /// combo's value instead, so the two can differ.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlconfirmBookingLength2() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.confirmBookingLength2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "confirmBookingLength2";
            @__ctrl.AssociatedControlID = "confirmBookingLength";
            // Must match the confirmBookingLength2 reference in the PopUp script.
            @__ctrl.ClientInstanceName = "confirmBookingLength2";
            __PageInspector_SetTraceData(@__ctrl, null, 80800, 270, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds a spacer row containing the plain input with id Hidden1. The PopUp script writes
        /// the court ID into it and the OK script reads it back, so that id must stay the same in
        /// all three places.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control242() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                            </tr>\r\n                                            <tr>\r\n                                                <td>&nbsp;\r\n                                                </td>\r\n                                                <td>&nbsp;\r\n              <input id=\"Hidden1\" type=\"hidden\" value=\"\" />\r\n                                                </td>\r\n                                            </tr>\r\n                                            <tr>\r\n                                                <td align=\"right\">\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 81070, 670, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Cancel only hides popupConfirmBookingRequest. Nothing is sent to the server and no
        /// booking state changes.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control243(DevExpress.Web.ASPxEditors.ButtonClientSideEvents __ctrl) {
            __ctrl.Click = "function(s, e) {\r\n\tpopupConfirmBookingRequest.Hide();\r\n}";
        }
        
        /// <summary>
        /// Builds the Cancel button. Its behaviour comes entirely from the client click script set
        /// above.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxButton __BuildControlbtConfirmCancel() {
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
            this.btConfirmCancel = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "btConfirmCancel";
            // With AutoPostBack off, a click runs only the client script and does not submit the
            // page.
            @__ctrl.AutoPostBack = false;
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Cancel";
            this.__BuildControl__control243(@__ctrl.ClientSideEvents);
            __PageInspector_SetTraceData(@__ctrl, null, 81740, 375, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control244() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                                <td align=\"right\">\r\n                                                    ");
            __PageInspector_SetTraceData(@__ctrl, null, 82115, 177, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// The OK click hides the popup, reads the court ID from Hidden1 and the booking length
        /// value from cbBookingLength, and sends them to cbPanel as one pipe-separated callback
        /// argument.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control245(DevExpress.Web.ASPxEditors.ButtonClientSideEvents __ctrl) {
            // The argument is the word makeBooking, then the court ID, then the length value,
            // joined by pipes. For example, court ID 3 and length value 2 give "makeBooking|3|2".
            // An empty Hidden1 gives "makeBooking||2".
            __ctrl.Click = "function(s, e) {\r\n                                                             popupConfirmBookingRequest.Hide();\r\n                                            var cd = document.getElementById(\'Hidden1\').value;\r\n                                            var lengthBooking=cbBookingLength.GetValue();\r\n                                            cbPanel.PerformCallback(\'makeBooking\' +\'|\' +cd +\'|\' +lengthBooking);\r\n                                           \r\n}";
        }
        
        /// <summary>
        /// Builds the OK button. The booking request starts only through its client script and the
        /// cbPanel callback.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxButton __BuildControlbtConfirmOK() {
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
            this.btConfirmOK = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "btConfirmOK";
            // AutoPostBack is off, so the booking goes through the cbPanel callback and not a full
            // page submit.
            @__ctrl.AutoPostBack = false;
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "OK";
            this.__BuildControl__control245(@__ctrl.ClientSideEvents);
            __PageInspector_SetTraceData(@__ctrl, null, 82292, 773, false);
            return @__ctrl;
        }
        #endregion
    }
}

#pragma warning restore 1591
