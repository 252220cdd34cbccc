namespace Namespace_dcd4kqv3aa
{
    public class Main_Expressions : System.Activities.XamlIntegration.ICompiledExpressionRoot
    {
        private System.Activities.Activity rootActivity;
        private object dataContextActivities;
        private bool forImplementation = true;
        public Main_Expressions(System.Activities.Activity rootActivity)
        {
            if ((rootActivity == null))
            {
                throw new global::System.ArgumentNullException("rootActivity");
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
        public object InvokeExpression(int expressionId, global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext)
        {
            if (this.dataContextActivities == null)
            {
                this.dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(this.rootActivity, this.forImplementation);
            }
            if (expressionId == 0)
            {
                global::System.Activities.XamlIntegration.CompiledDataContext[] cache = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (cache[0] == null)
                {
                    cache[0] = new Main_Expressions_TypedDataContext4(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext4 compiledDataContext = ((Main_Expressions_TypedDataContext4)(cache[0]));
                return compiledDataContext.GetLocation<System.String>(compiledDataContext.ValueType___Expr0Get, compiledDataContext.ValueType___Expr0Set, expressionId, this.rootActivity, activityContext);
            }
            else if (expressionId == 1)
            {
                global::System.Activities.XamlIntegration.CompiledDataContext[] cache = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (cache[0] == null)
                {
                    cache[0] = new Main_Expressions_TypedDataContext4(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext4 compiledDataContext = ((Main_Expressions_TypedDataContext4)(cache[0]));
                return compiledDataContext.GetLocation<System.String>(compiledDataContext.ValueType___Expr1Get, compiledDataContext.ValueType___Expr1Set, expressionId, this.rootActivity, activityContext);
            }
            else if (expressionId == 2)
            {
                global::System.Activities.XamlIntegration.CompiledDataContext[] cache = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (cache[0] == null)
                {
                    cache[0] = new Main_Expressions_TypedDataContext4(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext4 compiledDataContext = ((Main_Expressions_TypedDataContext4)(cache[0]));
                return compiledDataContext.GetLocation<System.String>(compiledDataContext.ValueType___Expr2Get, compiledDataContext.ValueType___Expr2Set, expressionId, this.rootActivity, activityContext);
            }
            else if (expressionId == 3)
            {
                global::System.Activities.XamlIntegration.CompiledDataContext[] cache = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (cache[1] == null)
                {
                    cache[1] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)(cache[1])).ValueType___Expr3Get();
            }
            else if (expressionId == 4)
            {
                global::System.Activities.XamlIntegration.CompiledDataContext[] cache = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (cache[0] == null)
                {
                    cache[0] = new Main_Expressions_TypedDataContext4(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext4 compiledDataContext = ((Main_Expressions_TypedDataContext4)(cache[0]));
                return compiledDataContext.GetLocation<System.String>(compiledDataContext.ValueType___Expr4Get, compiledDataContext.ValueType___Expr4Set, expressionId, this.rootActivity, activityContext);
            }
            else if (expressionId == 5)
            {
                global::System.Activities.XamlIntegration.CompiledDataContext[] cache = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (cache[1] == null)
                {
                    cache[1] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)(cache[1])).ValueType___Expr5Get();
            }
            else if (expressionId == 6)
            {
                global::System.Activities.XamlIntegration.CompiledDataContext[] cache = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (cache[1] == null)
                {
                    cache[1] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)(cache[1])).ValueType___Expr6Get();
            }
            else if (expressionId == 7)
            {
                global::System.Activities.XamlIntegration.CompiledDataContext[] cache = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (cache[0] == null)
                {
                    cache[0] = new Main_Expressions_TypedDataContext4(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext4 compiledDataContext = ((Main_Expressions_TypedDataContext4)(cache[0]));
                return compiledDataContext.GetLocation<System.String>(compiledDataContext.ValueType___Expr7Get, compiledDataContext.ValueType___Expr7Set, expressionId, this.rootActivity, activityContext);
            }
            else if (expressionId == 8)
            {
                global::System.Activities.XamlIntegration.CompiledDataContext[] cache = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (cache[1] == null)
                {
                    cache[1] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)(cache[1])).ValueType___Expr8Get();
            }
            else if (expressionId == 9)
            {
                global::System.Activities.XamlIntegration.CompiledDataContext[] cache = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (cache[1] == null)
                {
                    cache[1] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)(cache[1])).ValueType___Expr9Get();
            }
            return null;
        }
        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, global::System.Collections.Generic.IList<System.Activities.Location> locations)
        {
            if (expressionId == 0)
            {
                Main_Expressions_TypedDataContext4 compiledDataContext = new Main_Expressions_TypedDataContext4(locations, true);
                return compiledDataContext.GetLocation<System.String>(compiledDataContext.ValueType___Expr0Get, compiledDataContext.ValueType___Expr0Set);
            }
            else if (expressionId == 1)
            {
                Main_Expressions_TypedDataContext4 compiledDataContext = new Main_Expressions_TypedDataContext4(locations, true);
                return compiledDataContext.GetLocation<System.String>(compiledDataContext.ValueType___Expr1Get, compiledDataContext.ValueType___Expr1Set);
            }
            else if (expressionId == 2)
            {
                Main_Expressions_TypedDataContext4 compiledDataContext = new Main_Expressions_TypedDataContext4(locations, true);
                return compiledDataContext.GetLocation<System.String>(compiledDataContext.ValueType___Expr2Get, compiledDataContext.ValueType___Expr2Set);
            }
            else if (expressionId == 3)
            {
                Main_Expressions_TypedDataContext4_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr3Get();
            }
            else if (expressionId == 4)
            {
                Main_Expressions_TypedDataContext4 compiledDataContext = new Main_Expressions_TypedDataContext4(locations, true);
                return compiledDataContext.GetLocation<System.String>(compiledDataContext.ValueType___Expr4Get, compiledDataContext.ValueType___Expr4Set);
            }
            else if (expressionId == 5)
            {
                Main_Expressions_TypedDataContext4_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr5Get();
            }
            else if (expressionId == 6)
            {
                Main_Expressions_TypedDataContext4_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr6Get();
            }
            else if (expressionId == 7)
            {
                Main_Expressions_TypedDataContext4 compiledDataContext = new Main_Expressions_TypedDataContext4(locations, true);
                return compiledDataContext.GetLocation<System.String>(compiledDataContext.ValueType___Expr7Get, compiledDataContext.ValueType___Expr7Set);
            }
            else if (expressionId == 8)
            {
                Main_Expressions_TypedDataContext4_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr8Get();
            }
            else if (expressionId == 9)
            {
                Main_Expressions_TypedDataContext4_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr9Get();
            }
            return null;
        }
        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public bool CanExecuteExpression(global::System.Type type, string expressionText, bool isReference, global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, ref int expressionId)
        {
            if ((isReference && (type == typeof(string)) && (string.CompareOrdinal(expressionText, "marqueVoiture") == 0) && Main_Expressions_TypedDataContext4.Validate(locations, true, 0)))
            {
                expressionId = 0;
                return true;
            }
            else if ((isReference && (type == typeof(string)) && (string.CompareOrdinal(expressionText, "modeleVoiture") == 0) && Main_Expressions_TypedDataContext4.Validate(locations, true, 0)))
            {
                expressionId = 1;
                return true;
            }
            else if ((isReference && (type == typeof(string)) && (string.CompareOrdinal(expressionText, "paysVoiture") == 0) && Main_Expressions_TypedDataContext4.Validate(locations, true, 0)))
            {
                expressionId = 2;
                return true;
            }
            else if ((!isReference && (type == typeof(string)) && (string.CompareOrdinal(expressionText, "\"{\'marque\':\" & \"\'\" &marqueVoiture & \"\', \'modele\':\'\" & modeleVoiture & \"\',\'pays\':\'\" & paysVoiture & \"\'}\"") == 0) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 3;
                return true;
            }
            else if ((isReference && (type == typeof(string)) && (string.CompareOrdinal(expressionText, "queryMongoDB") == 0) && Main_Expressions_TypedDataContext4.Validate(locations, true, 0)))
            {
                expressionId = 4;
                return true;
            }
            else if ((!isReference && (type == typeof(object)) && (string.CompareOrdinal(expressionText, "queryMongoDB") == 0) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 5;
                return true;
            }
            else if ((!isReference && (type == typeof(string)) && (string.CompareOrdinal(expressionText, "\"{\'marque\':\'BMW\', \'modele\':\'GS 1300\', \'pays\':\'Allemagne\'}\"") == 0) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 6;
                return true;
            }
            else if ((isReference && (type == typeof(string)) && (string.CompareOrdinal(expressionText, "insertionDocument") == 0) && Main_Expressions_TypedDataContext4.Validate(locations, true, 0)))
            {
                expressionId = 7;
                return true;
            }
            else if ((!isReference && (type == typeof(string)) && (string.CompareOrdinal(expressionText, "insertionDocument") == 0) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 8;
                return true;
            }
            else if ((!isReference && (type == typeof(object)) && (string.CompareOrdinal(expressionText, "\"Insertion du document dans la collection \'voitures\' terminée\"") == 0) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 9;
                return true;
            }
            expressionId = -1;
            return false;
        }
        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public global::System.Collections.Generic.IList<string> GetRequiredLocations(int expressionId)
        {
            return new global::System.Collections.Generic.List<string>() {
            };
        }
        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public global::System.Linq.Expressions.Expression GetExpressionTreeForExpression(int expressionId, global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences)
        {
            if (expressionId == 0)
            {
                return (new Main_Expressions_TypedDataContext4(locationReferences)).__Expr0GetTree();
            }
            else if (expressionId == 1)
            {
                return (new Main_Expressions_TypedDataContext4(locationReferences)).__Expr1GetTree();
            }
            else if (expressionId == 2)
            {
                return (new Main_Expressions_TypedDataContext4(locationReferences)).__Expr2GetTree();
            }
            else if (expressionId == 3)
            {
                return (new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr3GetTree();
            }
            else if (expressionId == 4)
            {
                return (new Main_Expressions_TypedDataContext4(locationReferences)).__Expr4GetTree();
            }
            else if (expressionId == 5)
            {
                return (new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr5GetTree();
            }
            else if (expressionId == 6)
            {
                return (new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr6GetTree();
            }
            else if (expressionId == 7)
            {
                return (new Main_Expressions_TypedDataContext4(locationReferences)).__Expr7GetTree();
            }
            else if (expressionId == 8)
            {
                return (new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr8GetTree();
            }
            else if (expressionId == 9)
            {
                return (new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr9GetTree();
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
            public Main_Expressions_TypedDataContext0(global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext0(global::System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext0(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }
            internal static object GetDataContextActivitiesHelper(System.Activities.Activity compiledRoot, bool forImplementation)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
            }
            internal static global::System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }
            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }
            public static bool Validate(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount)
                {
                    if ((locationReferences.Count < 0))
                    {
                        return false;
                    }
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
            public Main_Expressions_TypedDataContext0_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext0_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext0_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }
            internal static object GetDataContextActivitiesHelper(System.Activities.Activity compiledRoot, bool forImplementation)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
            }
            internal static global::System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }
            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }
            public static bool Validate(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount)
                {
                    if ((locationReferences.Count < 0))
                    {
                        return false;
                    }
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
            public Main_Expressions_TypedDataContext1(global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext1(global::System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext1(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }
            internal static global::System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }
            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            public static new bool Validate(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount)
                {
                    if ((locationReferences.Count < 0))
                    {
                        return false;
                    }
                }
                expectedLocationsCount = 0;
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
            public Main_Expressions_TypedDataContext1_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext1_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext1_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }
            internal static global::System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }
            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            public static new bool Validate(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount)
                {
                    if ((locationReferences.Count < 0))
                    {
                        return false;
                    }
                }
                expectedLocationsCount = 0;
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
            public Main_Expressions_TypedDataContext2(global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext2(global::System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext2(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }
            protected string marqueVoiture
            {
                get
                {
                    return ((string)(this.GetVariableValue((0 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((0 + this.locationsOffset), value);
                }
            }
            protected string[] listeDocuments
            {
                get
                {
                    return ((string[])(this.GetVariableValue((1 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((1 + this.locationsOffset), value);
                }
            }
            protected string queryMongoDB
            {
                get
                {
                    return ((string)(this.GetVariableValue((2 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((2 + this.locationsOffset), value);
                }
            }
            protected string modeleVoiture
            {
                get
                {
                    return ((string)(this.GetVariableValue((3 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((3 + this.locationsOffset), value);
                }
            }
            protected string paysVoiture
            {
                get
                {
                    return ((string)(this.GetVariableValue((4 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((4 + this.locationsOffset), value);
                }
            }
            internal static global::System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }
            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            public static new bool Validate(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount)
                {
                    if ((locationReferences.Count < 5))
                    {
                        return false;
                    }
                    offset = (locationReferences.Count - 5);
                }
                expectedLocationsCount = 5;
                if (((string.CompareOrdinal(locationReferences[(offset + 0)].Name, "marqueVoiture") != 0) || (locationReferences[(offset + 0)].Type != typeof(string))))
                {
                    return false;
                }
                else if (((string.CompareOrdinal(locationReferences[(offset + 1)].Name, "listeDocuments") != 0) || (locationReferences[(offset + 1)].Type != typeof(string[]))))
                {
                    return false;
                }
                else if (((string.CompareOrdinal(locationReferences[(offset + 2)].Name, "queryMongoDB") != 0) || (locationReferences[(offset + 2)].Type != typeof(string))))
                {
                    return false;
                }
                else if (((string.CompareOrdinal(locationReferences[(offset + 3)].Name, "modeleVoiture") != 0) || (locationReferences[(offset + 3)].Type != typeof(string))))
                {
                    return false;
                }
                else if (((string.CompareOrdinal(locationReferences[(offset + 4)].Name, "paysVoiture") != 0) || (locationReferences[(offset + 4)].Type != typeof(string))))
                {
                    return false;
                }
                else
                {
                    return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset);
                }
            }
        }
        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext2_ForReadOnly : Main_Expressions_TypedDataContext1_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;
            public Main_Expressions_TypedDataContext2_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext2_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext2_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }
            protected string marqueVoiture
            {
                get
                {
                    return ((string)(this.GetVariableValue((0 + this.locationsOffset))));
                }
            }
            protected string[] listeDocuments
            {
                get
                {
                    return ((string[])(this.GetVariableValue((1 + this.locationsOffset))));
                }
            }
            protected string queryMongoDB
            {
                get
                {
                    return ((string)(this.GetVariableValue((2 + this.locationsOffset))));
                }
            }
            protected string modeleVoiture
            {
                get
                {
                    return ((string)(this.GetVariableValue((3 + this.locationsOffset))));
                }
            }
            protected string paysVoiture
            {
                get
                {
                    return ((string)(this.GetVariableValue((4 + this.locationsOffset))));
                }
            }
            internal static global::System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }
            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            public static new bool Validate(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount)
                {
                    if ((locationReferences.Count < 5))
                    {
                        return false;
                    }
                    offset = (locationReferences.Count - 5);
                }
                expectedLocationsCount = 5;
                if (((string.CompareOrdinal(locationReferences[(offset + 0)].Name, "marqueVoiture") != 0) || (locationReferences[(offset + 0)].Type != typeof(string))))
                {
                    return false;
                }
                else if (((string.CompareOrdinal(locationReferences[(offset + 1)].Name, "listeDocuments") != 0) || (locationReferences[(offset + 1)].Type != typeof(string[]))))
                {
                    return false;
                }
                else if (((string.CompareOrdinal(locationReferences[(offset + 2)].Name, "queryMongoDB") != 0) || (locationReferences[(offset + 2)].Type != typeof(string))))
                {
                    return false;
                }
                else if (((string.CompareOrdinal(locationReferences[(offset + 3)].Name, "modeleVoiture") != 0) || (locationReferences[(offset + 3)].Type != typeof(string))))
                {
                    return false;
                }
                else if (((string.CompareOrdinal(locationReferences[(offset + 4)].Name, "paysVoiture") != 0) || (locationReferences[(offset + 4)].Type != typeof(string))))
                {
                    return false;
                }
                else
                {
                    return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
                }
            }
        }
        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext3 : Main_Expressions_TypedDataContext2
        {
            private int locationsOffset;
            private static int expectedLocationsCount;
            public Main_Expressions_TypedDataContext3(global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext3(global::System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext3(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }
            protected MongoDB.Driver.MongoClient MongoClient
            {
                get
                {
                    return ((MongoDB.Driver.MongoClient)(this.GetVariableValue((5 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((5 + this.locationsOffset), value);
                }
            }
            internal static global::System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }
            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            public static new bool Validate(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount)
                {
                    if ((locationReferences.Count < 6))
                    {
                        return false;
                    }
                    offset = (locationReferences.Count - 6);
                }
                expectedLocationsCount = 6;
                if (((string.CompareOrdinal(locationReferences[(offset + 5)].Name, "MongoClient") != 0) || (locationReferences[(offset + 5)].Type != typeof(MongoDB.Driver.MongoClient))))
                {
                    return false;
                }
                else
                {
                    return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset);
                }
            }
        }
        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext3_ForReadOnly : Main_Expressions_TypedDataContext2_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;
            public Main_Expressions_TypedDataContext3_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext3_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext3_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }
            protected MongoDB.Driver.MongoClient MongoClient
            {
                get
                {
                    return ((MongoDB.Driver.MongoClient)(this.GetVariableValue((5 + this.locationsOffset))));
                }
            }
            internal static global::System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }
            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            public static new bool Validate(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount)
                {
                    if ((locationReferences.Count < 6))
                    {
                        return false;
                    }
                    offset = (locationReferences.Count - 6);
                }
                expectedLocationsCount = 6;
                if (((string.CompareOrdinal(locationReferences[(offset + 5)].Name, "MongoClient") != 0) || (locationReferences[(offset + 5)].Type != typeof(MongoDB.Driver.MongoClient))))
                {
                    return false;
                }
                else
                {
                    return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset);
                }
            }
        }
        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext4 : Main_Expressions_TypedDataContext3
        {
            private int locationsOffset;
            private static int expectedLocationsCount;
            public Main_Expressions_TypedDataContext4(global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext4(global::System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext4(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }
            protected string insertionDocument
            {
                get
                {
                    return ((string)(this.GetVariableValue((6 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((6 + this.locationsOffset), value);
                }
            }
            internal static global::System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }
            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            internal global::System.Linq.Expressions.Expression __Expr0GetTree()
            {
                global::System.Linq.Expressions.Expression<global::System.Func<string>> expr = 
                    global::System.Linq.Expressions.Expression.Lambda<global::System.Func<string>>(
                                global::System.Linq.Expressions.Expression.Property(global::System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_marqueVoiture", (global::System.Reflection.BindingFlags.NonPublic | global::System.Reflection.BindingFlags.Instance), null, new global::System.Type[0], null)), new global::System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(expr);
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr0Get()
            {
                return this.marqueVoiture;
            }
            public string ValueType___Expr0Get()
            {
                this.GetValueTypeValues();
                return this.__Expr0Get();
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr0Set(string value)
            {
                this.marqueVoiture = value;
            }
            public void ValueType___Expr0Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr0Set(value);
                this.SetValueTypeValues();
            }
            internal global::System.Linq.Expressions.Expression __Expr1GetTree()
            {
                global::System.Linq.Expressions.Expression<global::System.Func<string>> expr = 
                    global::System.Linq.Expressions.Expression.Lambda<global::System.Func<string>>(
                                global::System.Linq.Expressions.Expression.Property(global::System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_modeleVoiture", (global::System.Reflection.BindingFlags.NonPublic | global::System.Reflection.BindingFlags.Instance), null, new global::System.Type[0], null)), new global::System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(expr);
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr1Get()
            {
                return this.modeleVoiture;
            }
            public string ValueType___Expr1Get()
            {
                this.GetValueTypeValues();
                return this.__Expr1Get();
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr1Set(string value)
            {
                this.modeleVoiture = value;
            }
            public void ValueType___Expr1Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr1Set(value);
                this.SetValueTypeValues();
            }
            internal global::System.Linq.Expressions.Expression __Expr2GetTree()
            {
                global::System.Linq.Expressions.Expression<global::System.Func<string>> expr = 
                    global::System.Linq.Expressions.Expression.Lambda<global::System.Func<string>>(
                                global::System.Linq.Expressions.Expression.Property(global::System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_paysVoiture", (global::System.Reflection.BindingFlags.NonPublic | global::System.Reflection.BindingFlags.Instance), null, new global::System.Type[0], null)), new global::System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(expr);
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr2Get()
            {
                return this.paysVoiture;
            }
            public string ValueType___Expr2Get()
            {
                this.GetValueTypeValues();
                return this.__Expr2Get();
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr2Set(string value)
            {
                this.paysVoiture = value;
            }
            public void ValueType___Expr2Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr2Set(value);
                this.SetValueTypeValues();
            }
            internal global::System.Linq.Expressions.Expression __Expr4GetTree()
            {
                global::System.Linq.Expressions.Expression<global::System.Func<string>> expr = 
                    global::System.Linq.Expressions.Expression.Lambda<global::System.Func<string>>(
                                global::System.Linq.Expressions.Expression.Property(global::System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_queryMongoDB", (global::System.Reflection.BindingFlags.NonPublic | global::System.Reflection.BindingFlags.Instance), null, new global::System.Type[0], null)), new global::System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(expr);
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr4Get()
            {
                return this.queryMongoDB;
            }
            public string ValueType___Expr4Get()
            {
                this.GetValueTypeValues();
                return this.__Expr4Get();
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr4Set(string value)
            {
                this.queryMongoDB = value;
            }
            public void ValueType___Expr4Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr4Set(value);
                this.SetValueTypeValues();
            }
            internal global::System.Linq.Expressions.Expression __Expr7GetTree()
            {
                global::System.Linq.Expressions.Expression<global::System.Func<string>> expr = 
                    global::System.Linq.Expressions.Expression.Lambda<global::System.Func<string>>(
                                global::System.Linq.Expressions.Expression.Property(global::System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4)), typeof(Main_Expressions_TypedDataContext4).GetMethod("get_insertionDocument", (global::System.Reflection.BindingFlags.NonPublic | global::System.Reflection.BindingFlags.Instance), null, new global::System.Type[0], null)), new global::System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(expr);
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr7Get()
            {
                return this.insertionDocument;
            }
            public string ValueType___Expr7Get()
            {
                this.GetValueTypeValues();
                return this.__Expr7Get();
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr7Set(string value)
            {
                this.insertionDocument = value;
            }
            public void ValueType___Expr7Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr7Set(value);
                this.SetValueTypeValues();
            }
            public static new bool Validate(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount)
                {
                    if ((locationReferences.Count < 7))
                    {
                        return false;
                    }
                    offset = (locationReferences.Count - 7);
                }
                expectedLocationsCount = 7;
                if (((string.CompareOrdinal(locationReferences[(offset + 6)].Name, "insertionDocument") != 0) || (locationReferences[(offset + 6)].Type != typeof(string))))
                {
                    return false;
                }
                else
                {
                    return Main_Expressions_TypedDataContext3.Validate(locationReferences, false, offset);
                }
            }
        }
        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext4_ForReadOnly : Main_Expressions_TypedDataContext3_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;
            public Main_Expressions_TypedDataContext4_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext4_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }
            public Main_Expressions_TypedDataContext4_ForReadOnly(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }
            protected string insertionDocument
            {
                get
                {
                    return ((string)(this.GetVariableValue((6 + this.locationsOffset))));
                }
            }
            internal static global::System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return global::System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }
            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            internal global::System.Linq.Expressions.Expression __Expr3GetTree()
            {
                global::System.Linq.Expressions.Expression<global::System.Func<string>> expr = 
                    global::System.Linq.Expressions.Expression.Lambda<global::System.Func<string>>(
                                global::System.Linq.Expressions.Expression.Call(
                                            null, typeof(string).GetMethod("Concat", (global::System.Reflection.BindingFlags.NonPublic | (global::System.Reflection.BindingFlags.Static | global::System.Reflection.BindingFlags.Public)), null, new global::System.Type[] {
                                                typeof(string[])}, null), new global::System.Linq.Expressions.Expression[] {
                                            global::System.Linq.Expressions.Expression.NewArrayInit(typeof(string), new global::System.Linq.Expressions.Expression[] {
                                                        global::System.Linq.Expressions.Expression.Constant("{\'marque\':\'", typeof(string)),
                                                        global::System.Linq.Expressions.Expression.Property(global::System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_marqueVoiture", (global::System.Reflection.BindingFlags.NonPublic | global::System.Reflection.BindingFlags.Instance), null, new global::System.Type[0], null)),
                                                        global::System.Linq.Expressions.Expression.Constant("\', \'modele\':\'", typeof(string)),
                                                        global::System.Linq.Expressions.Expression.Property(global::System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_modeleVoiture", (global::System.Reflection.BindingFlags.NonPublic | global::System.Reflection.BindingFlags.Instance), null, new global::System.Type[0], null)),
                                                        global::System.Linq.Expressions.Expression.Constant("\',\'pays\':\'", typeof(string)),
                                                        global::System.Linq.Expressions.Expression.Property(global::System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_paysVoiture", (global::System.Reflection.BindingFlags.NonPublic | global::System.Reflection.BindingFlags.Instance), null, new global::System.Type[0], null)),
                                                        global::System.Linq.Expressions.Expression.Constant("\'}", typeof(string))})}), new global::System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(expr);
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr3Get()
            {
                return string.Concat(new string[] {
                            "{\'marque\':\'",
                            this.marqueVoiture,
                            "\', \'modele\':\'",
                            this.modeleVoiture,
                            "\',\'pays\':\'",
                            this.paysVoiture,
                            "\'}"});
            }
            public string ValueType___Expr3Get()
            {
                this.GetValueTypeValues();
                return this.__Expr3Get();
            }
            internal global::System.Linq.Expressions.Expression __Expr5GetTree()
            {
                global::System.Linq.Expressions.Expression<global::System.Func<object>> expr = 
                    global::System.Linq.Expressions.Expression.Lambda<global::System.Func<object>>(
                                global::System.Linq.Expressions.Expression.Convert(
                                            global::System.Linq.Expressions.Expression.Property(global::System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_queryMongoDB", (global::System.Reflection.BindingFlags.NonPublic | global::System.Reflection.BindingFlags.Instance), null, new global::System.Type[0], null)), typeof(object)), new global::System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(expr);
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr5Get()
            {
                return this.queryMongoDB;
            }
            public object ValueType___Expr5Get()
            {
                this.GetValueTypeValues();
                return this.__Expr5Get();
            }
            internal global::System.Linq.Expressions.Expression __Expr6GetTree()
            {
                global::System.Linq.Expressions.Expression<global::System.Func<string>> expr = 
                    global::System.Linq.Expressions.Expression.Lambda<global::System.Func<string>>(
                                global::System.Linq.Expressions.Expression.Constant("{\'marque\':\'BMW\', \'modele\':\'GS 1300\', \'pays\':\'Allemagne\'}", typeof(string)), new global::System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(expr);
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr6Get()
            {
                return "{\'marque\':\'BMW\', \'modele\':\'GS 1300\', \'pays\':\'Allemagne\'}";
            }
            public string ValueType___Expr6Get()
            {
                this.GetValueTypeValues();
                return this.__Expr6Get();
            }
            internal global::System.Linq.Expressions.Expression __Expr8GetTree()
            {
                global::System.Linq.Expressions.Expression<global::System.Func<string>> expr = 
                    global::System.Linq.Expressions.Expression.Lambda<global::System.Func<string>>(
                                global::System.Linq.Expressions.Expression.Property(global::System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_insertionDocument", (global::System.Reflection.BindingFlags.NonPublic | global::System.Reflection.BindingFlags.Instance), null, new global::System.Type[0], null)), new global::System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(expr);
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr8Get()
            {
                return this.insertionDocument;
            }
            public string ValueType___Expr8Get()
            {
                this.GetValueTypeValues();
                return this.__Expr8Get();
            }
            internal global::System.Linq.Expressions.Expression __Expr9GetTree()
            {
                global::System.Linq.Expressions.Expression<global::System.Func<object>> expr = 
                    global::System.Linq.Expressions.Expression.Lambda<global::System.Func<object>>(
                                global::System.Linq.Expressions.Expression.Convert(global::System.Linq.Expressions.Expression.Constant("Insertion du document dans la collection \'voitures\' terminée", typeof(string)), typeof(object)), new global::System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(expr);
            }
            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr9Get()
            {
                return "Insertion du document dans la collection \'voitures\' terminée";
            }
            public object ValueType___Expr9Get()
            {
                this.GetValueTypeValues();
                return this.__Expr9Get();
            }
            public static new bool Validate(global::System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount)
                {
                    if ((locationReferences.Count < 7))
                    {
                        return false;
                    }
                    offset = (locationReferences.Count - 7);
                }
                expectedLocationsCount = 7;
                if (((string.CompareOrdinal(locationReferences[(offset + 6)].Name, "insertionDocument") != 0) || (locationReferences[(offset + 6)].Type != typeof(string))))
                {
                    return false;
                }
                else
                {
                    return Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, false, offset);
                }
            }
        }
    }
}
