#pragma warning disable

namespace RenneRio.Expressions
{
    /// <summary>
    /// The compiled expressions of RenneRio.Main: the prompt typed in the dialog (ids 0 and 1), the
    /// connector's answer (id 2) and the message that shows it (id 3). The locations in scope are the
    /// Main Sequence's variables promtChatGPT (slot 0) and reponseChatGPT (slot 1), both String.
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
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext1(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext1 compiledDataContext = ((Main_Expressions_TypedDataContext1)(dataContextCache[0]));
                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr0Get, compiledDataContext.ValueType___Expr0Set, expressionId, this.rootActivity, activityContext);
            }
            else if ((expressionId == 1))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext1_ForReadOnly)(dataContextCache[1])).ValueType___Expr1Get();
            }
            else if ((expressionId == 2))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext1(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext1 compiledDataContext = ((Main_Expressions_TypedDataContext1)(dataContextCache[0]));
                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr2Get, compiledDataContext.ValueType___Expr2Set, expressionId, this.rootActivity, activityContext);
            }
            else if ((expressionId == 3))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext1_ForReadOnly)(dataContextCache[1])).ValueType___Expr3Get();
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
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public bool CanExecuteExpression(System.Type type, string expressionText, bool isReference, System.Collections.Generic.IList<System.Activities.LocationReference> locations, ref int expressionId)
        {
            if ((isReference && ((type == typeof(string)) && ((expressionText == "promtChatGPT") && Main_Expressions_TypedDataContext1.Validate(locations, true, 0)))))
            {
                expressionId = 0;
                return true;
            }
            else if ((!isReference && ((type == typeof(string)) && ((expressionText == "promtChatGPT") && Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))))
            {
                expressionId = 1;
                return true;
            }
            else if ((isReference && ((type == typeof(string)) && ((expressionText == "reponseChatGPT") && Main_Expressions_TypedDataContext1.Validate(locations, true, 0)))))
            {
                expressionId = 2;
                return true;
            }
            else if ((!isReference && ((type == typeof(object)) && ((expressionText == "\"Réponse ChatGPT : \" + reponseChatGPT") && Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))))
            {
                expressionId = 3;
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

            protected string promtChatGPT
            {
                get
                {
                    return ((string)(base.GetVariableValue((0 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((0 + this.locationsOffset), value);
                }
            }

            protected string reponseChatGPT
            {
                get
                {
                    return ((string)(base.GetVariableValue((1 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((1 + this.locationsOffset), value);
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

            // expression: promtChatGPT
            internal System.Linq.Expressions.Expression __Expr0GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> exp = () => this.promtChatGPT;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr0Get()
            {
                return this.promtChatGPT;
            }

            public string ValueType___Expr0Get()
            {
                this.GetValueTypeValues();
                return this.__Expr0Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr0Set(string value)
            {
                this.promtChatGPT = value;
            }

            public void ValueType___Expr0Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr0Set(value);
                this.SetValueTypeValues();
            }

            // expression: reponseChatGPT
            internal System.Linq.Expressions.Expression __Expr2GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> exp = () => this.reponseChatGPT;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr2Get()
            {
                return this.reponseChatGPT;
            }

            public string ValueType___Expr2Get()
            {
                this.GetValueTypeValues();
                return this.__Expr2Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr2Set(string value)
            {
                this.reponseChatGPT = value;
            }

            public void ValueType___Expr2Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr2Set(value);
                this.SetValueTypeValues();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 2))))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 2);
                }
                expectedLocationsCount = 2;
                if (((locationReferences[(offset + 0)].Name != "promtChatGPT")
                            || (locationReferences[(offset + 0)].Type != typeof(string))))
                {
                    return false;
                }
                if (((locationReferences[(offset + 1)].Name != "reponseChatGPT")
                            || (locationReferences[(offset + 1)].Type != typeof(string))))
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

            protected string promtChatGPT
            {
                get
                {
                    return ((string)(base.GetVariableValue((0 + this.locationsOffset))));
                }
            }

            protected string reponseChatGPT
            {
                get
                {
                    return ((string)(base.GetVariableValue((1 + this.locationsOffset))));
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

            // expression: promtChatGPT
            internal System.Linq.Expressions.Expression __Expr1GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> exp = () => this.promtChatGPT;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr1Get()
            {
                return this.promtChatGPT;
            }

            public string ValueType___Expr1Get()
            {
                this.GetValueTypeValues();
                return this.__Expr1Get();
            }

            // expression: "Réponse ChatGPT : " + reponseChatGPT
            internal System.Linq.Expressions.Expression __Expr3GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> exp = () => "Réponse ChatGPT : " + this.reponseChatGPT;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr3Get()
            {
                return "Réponse ChatGPT : " + this.reponseChatGPT;
            }

            public object ValueType___Expr3Get()
            {
                this.GetValueTypeValues();
                return this.__Expr3Get();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 2))))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 2);
                }
                expectedLocationsCount = 2;
                if (((locationReferences[(offset + 0)].Name != "promtChatGPT")
                            || (locationReferences[(offset + 0)].Type != typeof(string))))
                {
                    return false;
                }
                if (((locationReferences[(offset + 1)].Name != "reponseChatGPT")
                            || (locationReferences[(offset + 1)].Type != typeof(string))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
    }
}
