#pragma warning disable

namespace LanvaZo
{
    /// <summary>
    /// Compiled expressions of LanvaZo's Main, by id 0 to 7 in the order of the tree: the folder
    /// picked, its files, the list built one path per line in the loop (item, the current path),
    /// and the two messages. Contexts 2 hold the three variables of the sequence, contexts 3 add the
    /// loop's item; the cache has four slots: 0 context 2, 1 context 2 read-only, 2 context 3
    /// read-only, 3 context 3.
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
            // repertoireSelectionne
            if ((expressionId == 0))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<string>(compiledDataContext.ValueType___Expr0Get, compiledDataContext.ValueType___Expr0Set, expressionId, this.rootActivity, activityContext);
            }
            // If(repertoireSelectionne Is Nothing, New String() {}, Directory.GetFiles(repertoireSelectionne))
            if ((expressionId == 1))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr1Get();
            }
            // tableauFichiers
            if ((expressionId == 2))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<string[]>(compiledDataContext.ValueType___Expr2Get, compiledDataContext.ValueType___Expr2Set, expressionId, this.rootActivity, activityContext);
            }
            // tableauFichiers
            if ((expressionId == 3))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr3Get();
            }
            // affichageNomsFichiers + item.ToString + VbCrLf
            if ((expressionId == 4))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[2], null))
                {
                    dataContextCache[2] = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext3_ForReadOnly)(dataContextCache[2])).ValueType___Expr4Get();
            }
            // affichageNomsFichiers
            if ((expressionId == 5))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[3], null))
                {
                    dataContextCache[3] = new Main_Expressions_TypedDataContext3(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext3 compiledDataContext = ((Main_Expressions_TypedDataContext3)(dataContextCache[3]));
                return compiledDataContext.GetLocation<string>(compiledDataContext.ValueType___Expr5Get, compiledDataContext.ValueType___Expr5Set, expressionId, this.rootActivity, activityContext);
            }
            // affichageNomsFichiers
            if ((expressionId == 6))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr6Get();
            }
            // "Listage terminé"
            if ((expressionId == 7))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 4);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr7Get();
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, System.Collections.Generic.IList<System.Activities.Location> locations)
        {
            // repertoireSelectionne
            if ((expressionId == 0))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<string>(compiledDataContext.ValueType___Expr0Get, compiledDataContext.ValueType___Expr0Set);
            }
            // If(repertoireSelectionne Is Nothing, New String() {}, Directory.GetFiles(repertoireSelectionne))
            if ((expressionId == 1))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr1Get();
            }
            // tableauFichiers
            if ((expressionId == 2))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<string[]>(compiledDataContext.ValueType___Expr2Get, compiledDataContext.ValueType___Expr2Set);
            }
            // tableauFichiers
            if ((expressionId == 3))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr3Get();
            }
            // affichageNomsFichiers + item.ToString + VbCrLf
            if ((expressionId == 4))
            {
                Main_Expressions_TypedDataContext3_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr4Get();
            }
            // affichageNomsFichiers
            if ((expressionId == 5))
            {
                Main_Expressions_TypedDataContext3 compiledDataContext = new Main_Expressions_TypedDataContext3(locations, true);
                return compiledDataContext.GetLocation<string>(compiledDataContext.ValueType___Expr5Get, compiledDataContext.ValueType___Expr5Set);
            }
            // affichageNomsFichiers
            if ((expressionId == 6))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr6Get();
            }
            // "Listage terminé"
            if ((expressionId == 7))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr7Get();
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public bool CanExecuteExpression(System.Type type, string expressionText, bool isReference, System.Collections.Generic.IList<System.Activities.LocationReference> locations, ref int expressionId)
        {
            if (((isReference && ((type == typeof(string)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "repertoireSelectionne", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 0;
                return true;
            }
            if (((!isReference && ((type == typeof(string[])) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "If(repertoireSelectionne Is Nothing, New String() {}, Directory.GetFiles(repertoireSelectionne))", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 1;
                return true;
            }
            if (((isReference && ((type == typeof(string[])) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "tableauFichiers", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 2;
                return true;
            }
            if (((!isReference && ((type == typeof(System.Collections.IEnumerable)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "tableauFichiers", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 3;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "affichageNomsFichiers + item.ToString + VbCrLf", false) == 0) && Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 4;
                return true;
            }
            if (((isReference && ((type == typeof(string)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "affichageNomsFichiers", false) == 0) && Main_Expressions_TypedDataContext3.Validate(locations, true, 0))))))
            {
                expressionId = 5;
                return true;
            }
            if (((!isReference && ((type == typeof(object)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "affichageNomsFichiers", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 6;
                return true;
            }
            if (((!isReference && ((type == typeof(object)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"Listage terminé\"", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 7;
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
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr0GetTree();
            }
            if ((expressionId == 1))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr1GetTree();
            }
            if ((expressionId == 2))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr2GetTree();
            }
            if ((expressionId == 3))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr3GetTree();
            }
            if ((expressionId == 4))
            {
                return new Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr4GetTree();
            }
            if ((expressionId == 5))
            {
                return new Main_Expressions_TypedDataContext3(locationReferences).__Expr5GetTree();
            }
            if ((expressionId == 6))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr6GetTree();
            }
            if ((expressionId == 7))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree();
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

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 0))))
                {
                    return false;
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

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 0))))
                {
                    return false;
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

            protected string repertoireSelectionne
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(base.GetVariableValue((0 + this.locationsOffset)));
                }
                set
                {
                    base.SetVariableValue((0 + this.locationsOffset), value);
                }
            }

            protected string[] tableauFichiers
            {
                get
                {
                    return ((string[])(base.GetVariableValue((1 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((1 + this.locationsOffset), value);
                }
            }

            protected string affichageNomsFichiers
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(base.GetVariableValue((2 + this.locationsOffset)));
                }
                set
                {
                    base.SetVariableValue((2 + this.locationsOffset), value);
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr0GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> exp = () => this.repertoireSelectionne;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr0Get()
            {
                return this.repertoireSelectionne;
            }

            public string ValueType___Expr0Get()
            {
                this.GetValueTypeValues();
                return this.__Expr0Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr0Set(string value)
            {
                this.repertoireSelectionne = value;
            }

            public void ValueType___Expr0Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr0Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr2GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string[]>> exp = () => this.tableauFichiers;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string[] __Expr2Get()
            {
                return this.tableauFichiers;
            }

            public string[] ValueType___Expr2Get()
            {
                this.GetValueTypeValues();
                return this.__Expr2Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr2Set(string[] value)
            {
                this.tableauFichiers = value;
            }

            public void ValueType___Expr2Set(string[] value)
            {
                this.GetValueTypeValues();
                this.__Expr2Set(value);
                this.SetValueTypeValues();
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 3))))
                {
                    return false;
                }
                else
                {
                    if (validateLocationCount)
                    {
                        offset = (locationReferences.Count - 3);
                    }
                }
                expectedLocationsCount = 3;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "repertoireSelectionne", false) != 0)
                            || (locationReferences[(offset + 0)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "tableauFichiers", false) != 0)
                            || (locationReferences[(offset + 1)].Type != typeof(string[]))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "affichageNomsFichiers", false) != 0)
                            || (locationReferences[(offset + 2)].Type != typeof(string))))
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

            protected string repertoireSelectionne
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(base.GetVariableValue((0 + this.locationsOffset)));
                }
            }

            protected string[] tableauFichiers
            {
                get
                {
                    return ((string[])(base.GetVariableValue((1 + this.locationsOffset))));
                }
            }

            protected string affichageNomsFichiers
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(base.GetVariableValue((2 + this.locationsOffset)));
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr1GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string[]>> exp = () => this.repertoireSelectionne == null ? new string[0] : System.IO.Directory.GetFiles(this.repertoireSelectionne);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string[] __Expr1Get()
            {
                return this.repertoireSelectionne == null ? new string[0] : System.IO.Directory.GetFiles(this.repertoireSelectionne);
            }

            public string[] ValueType___Expr1Get()
            {
                this.GetValueTypeValues();
                return this.__Expr1Get();
            }

            internal System.Linq.Expressions.Expression __Expr3GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Collections.IEnumerable>> exp = () => this.tableauFichiers;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Collections.IEnumerable __Expr3Get()
            {
                return this.tableauFichiers;
            }

            public System.Collections.IEnumerable ValueType___Expr3Get()
            {
                this.GetValueTypeValues();
                return this.__Expr3Get();
            }

            internal System.Linq.Expressions.Expression __Expr6GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> exp = () => this.affichageNomsFichiers;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr6Get()
            {
                return this.affichageNomsFichiers;
            }

            public object ValueType___Expr6Get()
            {
                this.GetValueTypeValues();
                return this.__Expr6Get();
            }

            internal System.Linq.Expressions.Expression __Expr7GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> exp = () => "Listage terminé";
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr7Get()
            {
                return "Listage terminé";
            }

            public object ValueType___Expr7Get()
            {
                this.GetValueTypeValues();
                return this.__Expr7Get();
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 3))))
                {
                    return false;
                }
                else
                {
                    if (validateLocationCount)
                    {
                        offset = (locationReferences.Count - 3);
                    }
                }
                expectedLocationsCount = 3;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "repertoireSelectionne", false) != 0)
                            || (locationReferences[(offset + 0)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "tableauFichiers", false) != 0)
                            || (locationReferences[(offset + 1)].Type != typeof(string[]))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "affichageNomsFichiers", false) != 0)
                            || (locationReferences[(offset + 2)].Type != typeof(string))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext3 : Main_Expressions_TypedDataContext2
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext3(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected object item
            {
                get
                {
                    return base.GetVariableValue((3 + this.locationsOffset));
                }
                set
                {
                    base.SetVariableValue((3 + this.locationsOffset), value);
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr5GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> exp = () => this.affichageNomsFichiers;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr5Get()
            {
                return this.affichageNomsFichiers;
            }

            public string ValueType___Expr5Get()
            {
                this.GetValueTypeValues();
                return this.__Expr5Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr5Set(string value)
            {
                this.affichageNomsFichiers = value;
            }

            public void ValueType___Expr5Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr5Set(value);
                this.SetValueTypeValues();
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 4))))
                {
                    return false;
                }
                else
                {
                    if (validateLocationCount)
                    {
                        offset = (locationReferences.Count - 4);
                    }
                }
                expectedLocationsCount = 4;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 3)].Name, "item", false) != 0)
                            || (locationReferences[(offset + 3)].Type != typeof(object))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset);
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext3_ForReadOnly : Main_Expressions_TypedDataContext2_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext3_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected object item
            {
                get
                {
                    return base.GetVariableValue((3 + this.locationsOffset));
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr4GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> exp = () => this.affichageNomsFichiers + this.item.ToString() + Microsoft.VisualBasic.Constants.vbCrLf;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr4Get()
            {
                return this.affichageNomsFichiers + this.item.ToString() + Microsoft.VisualBasic.Constants.vbCrLf;
            }

            public string ValueType___Expr4Get()
            {
                this.GetValueTypeValues();
                return this.__Expr4Get();
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 4))))
                {
                    return false;
                }
                else
                {
                    if (validateLocationCount)
                    {
                        offset = (locationReferences.Count - 4);
                    }
                }
                expectedLocationsCount = 4;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 3)].Name, "item", false) != 0)
                            || (locationReferences[(offset + 3)].Type != typeof(object))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
    }
}
#pragma warning restore
