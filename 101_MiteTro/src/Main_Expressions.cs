#pragma warning disable

namespace Namespace_m1t84oxcrb
{
    /// <summary>
    /// The compiled expressions of MiteTro.Main. The Main Sequence's variables numeroEnregistrement
    /// (Int32, slot 0), dataTableInvitations (DataTable, slot 1) and reponseChatGPT (String, slot 2) are
    /// in scope everywhere; inside the ForEachRow body the row CurrentRow (DataRow, slot 3) follows
    /// them, and the expressions there are read through the second data context.
    /// </summary>
    public class Main_Expressions : System.Activities.XamlIntegration.ICompiledExpressionRoot
    {
        private System.Activities.Activity rootActivity;
        private object dataContextActivities;
        private bool forImplementation;

        public Main_Expressions(System.Activities.Activity rootActivity)
        {
            this.forImplementation = true;
            if (object.ReferenceEquals(rootActivity, null))
            {
                throw new System.ArgumentNullException("rootActivity");
            }
            this.rootActivity = rootActivity;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public string GetLanguage()
        {
            return "VB";
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext)
        {
            if (object.ReferenceEquals(this.dataContextActivities, null))
            {
                this.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(this.rootActivity, this.forImplementation);
            }
            if ((expressionId == 0))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext1(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext1 compiledDataContext = ((Main_Expressions_TypedDataContext1)(dataContextCache[0]));
                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr0Get, compiledDataContext.ValueType___Expr0Set, expressionId, this.rootActivity, activityContext);
            }
            else if ((expressionId == 1))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext1_ForReadOnly)(dataContextCache[1])).ValueType___Expr1Get();
            }
            else if ((expressionId == 2))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext1(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext1 compiledDataContext = ((Main_Expressions_TypedDataContext1)(dataContextCache[0]));
                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr2Get, compiledDataContext.ValueType___Expr2Set, expressionId, this.rootActivity, activityContext);
            }
            else if ((expressionId == 3))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext1_ForReadOnly)(dataContextCache[1])).ValueType___Expr3Get();
            }
            else if ((expressionId == 4))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[3], null))
                {
                    dataContextCache[3] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[3])).ValueType___Expr4Get();
            }
            else if ((expressionId == 5))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[3], null))
                {
                    dataContextCache[3] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[3])).ValueType___Expr5Get();
            }
            else if ((expressionId == 6))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[3], null))
                {
                    dataContextCache[3] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[3])).ValueType___Expr6Get();
            }
            else if ((expressionId == 7))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[3], null))
                {
                    dataContextCache[3] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[3])).ValueType___Expr7Get();
            }
            else if ((expressionId == 8))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[2], null))
                {
                    dataContextCache[2] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[2]));
                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr8Get, compiledDataContext.ValueType___Expr8Set, expressionId, this.rootActivity, activityContext);
            }
            else if ((expressionId == 9))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[3], null))
                {
                    dataContextCache[3] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[3])).ValueType___Expr9Get();
            }
            else if ((expressionId == 10))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext1_ForReadOnly)(dataContextCache[1])).ValueType___Expr10Get();
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, System.Collections.Generic.IList<System.Activities.Location> locations)
        {
            if ((expressionId == 0))
            {
                Main_Expressions_TypedDataContext1 compiledDataContext = new Main_Expressions_TypedDataContext1(locations, true);
                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr0Get, compiledDataContext.ValueType___Expr0Set);
            }
            else if ((expressionId == 1))
            {
                Main_Expressions_TypedDataContext1_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext1_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr1Get();
            }
            else if ((expressionId == 2))
            {
                Main_Expressions_TypedDataContext1 compiledDataContext = new Main_Expressions_TypedDataContext1(locations, true);
                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr2Get, compiledDataContext.ValueType___Expr2Set);
            }
            else if ((expressionId == 3))
            {
                Main_Expressions_TypedDataContext1_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext1_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr3Get();
            }
            else if ((expressionId == 4))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr4Get();
            }
            else if ((expressionId == 5))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr5Get();
            }
            else if ((expressionId == 6))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr6Get();
            }
            else if ((expressionId == 7))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr7Get();
            }
            else if ((expressionId == 8))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr8Get, compiledDataContext.ValueType___Expr8Set);
            }
            else if ((expressionId == 9))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr9Get();
            }
            else if ((expressionId == 10))
            {
                Main_Expressions_TypedDataContext1_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext1_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr10Get();
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public bool CanExecuteExpression(System.Type type, string expressionText, bool isReference, System.Collections.Generic.IList<System.Activities.LocationReference> locations, ref int expressionId)
        {
            if ((isReference && ((type == typeof(string)) && ((expressionText == "reponseChatGPT") && Main_Expressions_TypedDataContext1.Validate(locations, true, 0)))))
            {
                expressionId = 0;
                return true;
            }
            else if ((!isReference && ((type == typeof(object)) && ((expressionText == "reponseChatGPT") && Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))))
            {
                expressionId = 1;
                return true;
            }
            else if ((isReference && ((type == typeof(System.Data.DataTable)) && ((expressionText == "dataTableInvitations") && Main_Expressions_TypedDataContext1.Validate(locations, true, 0)))))
            {
                expressionId = 2;
                return true;
            }
            else if ((!isReference && ((type == typeof(System.Data.DataTable)) && ((expressionText == "dataTableInvitations") && Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))))
            {
                expressionId = 3;
                return true;
            }
            else if ((!isReference && ((type == typeof(object)) && ((expressionText == "\"Nom : \" + CurrentRow(\"nom\").ToString + VbCrLf + \"Prénom : \" + CurrentRow(\"prenom\").ToString + VbCrLf + \"Mail : \" + CurrentRow(\"mail\").ToString") && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))))
            {
                expressionId = 4;
                return true;
            }
            else if ((!isReference && ((type == typeof(System.Collections.Generic.IEnumerable<string>)) && ((expressionText == "{CurrentRow(\"mail\").ToString}") && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))))
            {
                expressionId = 5;
                return true;
            }
            else if ((!isReference && ((type == typeof(string)) && ((expressionText == "reponseChatGPT ") && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))))
            {
                expressionId = 6;
                return true;
            }
            else if ((!isReference && ((type == typeof(UiPath.Platform.ResourceHandling.IResource)) && ((expressionText == "LocalResource.FromPath(\"Invitation_Webinaire_IA.pdf\")") && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))))
            {
                expressionId = 7;
                return true;
            }
            else if ((isReference && ((type == typeof(int)) && ((expressionText == "numeroEnregistrement") && Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))))
            {
                expressionId = 8;
                return true;
            }
            else if ((!isReference && ((type == typeof(int)) && ((expressionText == "numeroEnregistrement + 1") && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))))
            {
                expressionId = 9;
                return true;
            }
            else if ((!isReference && ((type == typeof(object)) && ((expressionText == "\"Fin de traitement\"") && Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))))
            {
                expressionId = 10;
                return true;
            }
            expressionId = -1;
            return false;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public System.Collections.Generic.IList<string> GetRequiredLocations(int expressionId)
        {
            return new System.Collections.Generic.List<string>(new string[] {
                    });
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public System.Linq.Expressions.Expression GetExpressionTreeForExpression(int expressionId, System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences)
        {
            if ((expressionId == 0))
            {
                return new Main_Expressions_TypedDataContext1(locationReferences).__Expr0GetTree();
            }
            else if ((expressionId == 1))
            {
                return new Main_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr1GetTree();
            }
            else if ((expressionId == 2))
            {
                return new Main_Expressions_TypedDataContext1(locationReferences).__Expr2GetTree();
            }
            else if ((expressionId == 3))
            {
                return new Main_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr3GetTree();
            }
            else if ((expressionId == 4))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr4GetTree();
            }
            else if ((expressionId == 5))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree();
            }
            else if ((expressionId == 6))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr6GetTree();
            }
            else if ((expressionId == 7))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree();
            }
            else if ((expressionId == 8))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr8GetTree();
            }
            else if ((expressionId == 9))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr9GetTree();
            }
            else if ((expressionId == 10))
            {
                return new Main_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr10GetTree();
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext0 : System.Activities.XamlIntegration.CompiledDataContext
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            internal static object GetDataContextActivitiesHelper(System.Activities.Activity compiledRoot, bool forImplementation)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 0))))
                {
                    return false;
                }
                expectedLocationsCount = 0;
                return true;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext0_ForReadOnly : System.Activities.XamlIntegration.CompiledDataContext
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            internal static object GetDataContextActivitiesHelper(System.Activities.Activity compiledRoot, bool forImplementation)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 0))))
                {
                    return false;
                }
                expectedLocationsCount = 0;
                return true;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext1 : Main_Expressions_TypedDataContext0
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected int numeroEnregistrement
            {
                get
                {
                    return ((int)(base.GetVariableValue((0 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((0 + this.locationsOffset), value);
                }
            }

            protected System.Data.DataTable dataTableInvitations
            {
                get
                {
                    return ((System.Data.DataTable)(base.GetVariableValue((1 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((1 + this.locationsOffset), value);
                }
            }

            protected string reponseChatGPT
            {
                get
                {
                    return ((string)(base.GetVariableValue((2 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((2 + this.locationsOffset), value);
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            // expression: reponseChatGPT
            internal System.Linq.Expressions.Expression __Expr0GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> exp = () => this.reponseChatGPT;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr0Get()
            {
                return this.reponseChatGPT;
            }

            public string ValueType___Expr0Get()
            {
                this.GetValueTypeValues();
                return this.__Expr0Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr0Set(string value)
            {
                this.reponseChatGPT = value;
            }

            public void ValueType___Expr0Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr0Set(value);
                this.SetValueTypeValues();
            }

            // expression: dataTableInvitations
            internal System.Linq.Expressions.Expression __Expr2GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Data.DataTable>> exp = () => this.dataTableInvitations;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Data.DataTable __Expr2Get()
            {
                return this.dataTableInvitations;
            }

            public System.Data.DataTable ValueType___Expr2Get()
            {
                this.GetValueTypeValues();
                return this.__Expr2Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr2Set(System.Data.DataTable value)
            {
                this.dataTableInvitations = value;
            }

            public void ValueType___Expr2Set(System.Data.DataTable value)
            {
                this.GetValueTypeValues();
                this.__Expr2Set(value);
                this.SetValueTypeValues();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 3))))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 3);
                }
                expectedLocationsCount = 3;
                if (((locationReferences[(offset + 0)].Name != "numeroEnregistrement")
                            || (locationReferences[(offset + 0)].Type != typeof(int))))
                {
                    return false;
                }
                if (((locationReferences[(offset + 1)].Name != "dataTableInvitations")
                            || (locationReferences[(offset + 1)].Type != typeof(System.Data.DataTable))))
                {
                    return false;
                }
                if (((locationReferences[(offset + 2)].Name != "reponseChatGPT")
                            || (locationReferences[(offset + 2)].Type != typeof(string))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext1_ForReadOnly : Main_Expressions_TypedDataContext0_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected int numeroEnregistrement
            {
                get
                {
                    return ((int)(base.GetVariableValue((0 + this.locationsOffset))));
                }
            }

            protected System.Data.DataTable dataTableInvitations
            {
                get
                {
                    return ((System.Data.DataTable)(base.GetVariableValue((1 + this.locationsOffset))));
                }
            }

            protected string reponseChatGPT
            {
                get
                {
                    return ((string)(base.GetVariableValue((2 + this.locationsOffset))));
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            // expression: reponseChatGPT
            internal System.Linq.Expressions.Expression __Expr1GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> exp = () => this.reponseChatGPT;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr1Get()
            {
                return this.reponseChatGPT;
            }

            public object ValueType___Expr1Get()
            {
                this.GetValueTypeValues();
                return this.__Expr1Get();
            }

            // expression: dataTableInvitations
            internal System.Linq.Expressions.Expression __Expr3GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Data.DataTable>> exp = () => this.dataTableInvitations;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Data.DataTable __Expr3Get()
            {
                return this.dataTableInvitations;
            }

            public System.Data.DataTable ValueType___Expr3Get()
            {
                this.GetValueTypeValues();
                return this.__Expr3Get();
            }

            // expression: "Fin de traitement"
            internal System.Linq.Expressions.Expression __Expr10GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> exp = () => "Fin de traitement";
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr10Get()
            {
                return "Fin de traitement";
            }

            public object ValueType___Expr10Get()
            {
                this.GetValueTypeValues();
                return this.__Expr10Get();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 3))))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 3);
                }
                expectedLocationsCount = 3;
                if (((locationReferences[(offset + 0)].Name != "numeroEnregistrement")
                            || (locationReferences[(offset + 0)].Type != typeof(int))))
                {
                    return false;
                }
                if (((locationReferences[(offset + 1)].Name != "dataTableInvitations")
                            || (locationReferences[(offset + 1)].Type != typeof(System.Data.DataTable))))
                {
                    return false;
                }
                if (((locationReferences[(offset + 2)].Name != "reponseChatGPT")
                            || (locationReferences[(offset + 2)].Type != typeof(string))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext2 : Main_Expressions_TypedDataContext1
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected System.Data.DataRow CurrentRow
            {
                get
                {
                    return ((System.Data.DataRow)(base.GetVariableValue((3 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((3 + this.locationsOffset), value);
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            // expression: numeroEnregistrement
            internal System.Linq.Expressions.Expression __Expr8GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.numeroEnregistrement;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr8Get()
            {
                return this.numeroEnregistrement;
            }

            public int ValueType___Expr8Get()
            {
                this.GetValueTypeValues();
                return this.__Expr8Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr8Set(int value)
            {
                this.numeroEnregistrement = value;
            }

            public void ValueType___Expr8Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr8Set(value);
                this.SetValueTypeValues();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 4))))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 4);
                }
                expectedLocationsCount = 4;
                if (((locationReferences[(offset + 3)].Name != "CurrentRow")
                            || (locationReferences[(offset + 3)].Type != typeof(System.Data.DataRow))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext2_ForReadOnly : Main_Expressions_TypedDataContext1_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected System.Data.DataRow CurrentRow
            {
                get
                {
                    return ((System.Data.DataRow)(base.GetVariableValue((3 + this.locationsOffset))));
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            // expression: "Nom : " + CurrentRow("nom").ToString + VbCrLf + "Prénom : " + CurrentRow("prenom").ToString + VbCrLf + "Mail : " + CurrentRow("mail").ToString
            internal System.Linq.Expressions.Expression __Expr4GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> exp = () => "Nom : " + this.CurrentRow["nom"].ToString() + "\r\n" + "Prénom : " + this.CurrentRow["prenom"].ToString() + "\r\n" + "Mail : " + this.CurrentRow["mail"].ToString();
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr4Get()
            {
                return "Nom : " + this.CurrentRow["nom"].ToString() + "\r\n" + "Prénom : " + this.CurrentRow["prenom"].ToString() + "\r\n" + "Mail : " + this.CurrentRow["mail"].ToString();
            }

            public object ValueType___Expr4Get()
            {
                this.GetValueTypeValues();
                return this.__Expr4Get();
            }

            // expression: {CurrentRow("mail").ToString}
            internal System.Linq.Expressions.Expression __Expr5GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Collections.Generic.IEnumerable<string>>> exp = () => new string[] { this.CurrentRow["mail"].ToString() };
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Collections.Generic.IEnumerable<string> __Expr5Get()
            {
                return new string[] { this.CurrentRow["mail"].ToString() };
            }

            public System.Collections.Generic.IEnumerable<string> ValueType___Expr5Get()
            {
                this.GetValueTypeValues();
                return this.__Expr5Get();
            }

            // expression: reponseChatGPT 
            internal System.Linq.Expressions.Expression __Expr6GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> exp = () => this.reponseChatGPT;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr6Get()
            {
                return this.reponseChatGPT;
            }

            public string ValueType___Expr6Get()
            {
                this.GetValueTypeValues();
                return this.__Expr6Get();
            }

            // expression: LocalResource.FromPath("Invitation_Webinaire_IA.pdf")
            internal System.Linq.Expressions.Expression __Expr7GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<UiPath.Platform.ResourceHandling.IResource>> exp = () => UiPath.Platform.ResourceHandling.LocalResource.FromPath("Invitation_Webinaire_IA.pdf");
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public UiPath.Platform.ResourceHandling.IResource __Expr7Get()
            {
                return UiPath.Platform.ResourceHandling.LocalResource.FromPath("Invitation_Webinaire_IA.pdf");
            }

            public UiPath.Platform.ResourceHandling.IResource ValueType___Expr7Get()
            {
                this.GetValueTypeValues();
                return this.__Expr7Get();
            }

            // expression: numeroEnregistrement + 1
            internal System.Linq.Expressions.Expression __Expr9GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.numeroEnregistrement + 1;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr9Get()
            {
                return this.numeroEnregistrement + 1;
            }

            public int ValueType___Expr9Get()
            {
                this.GetValueTypeValues();
                return this.__Expr9Get();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 4))))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 4);
                }
                expectedLocationsCount = 4;
                if (((locationReferences[(offset + 3)].Name != "CurrentRow")
                            || (locationReferences[(offset + 3)].Type != typeof(System.Data.DataRow))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
    }
}
