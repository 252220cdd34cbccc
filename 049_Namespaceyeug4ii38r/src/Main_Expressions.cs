#pragma warning disable

namespace Namespace_yeug4ii38r
{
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
            if (((expressionId == 0)))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr0Get, compiledDataContext.ValueType___Expr0Set, expressionId, this.rootActivity, activityContext);
            }
            else
            {
                if (((expressionId == 1)))
                {
                    System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                    if (object.ReferenceEquals(dataContextCache[1], null))
                    {
                        dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                    }
                    return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr1Get();
                }
                else
                {
                    if (((expressionId == 2)))
                    {
                        System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                        if (object.ReferenceEquals(dataContextCache[0], null))
                        {
                            dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                        }
                        Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                        return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr2Get, compiledDataContext.ValueType___Expr2Set, expressionId, this.rootActivity, activityContext);
                    }
                    else
                    {
                        if (((expressionId == 3)))
                        {
                            System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                            if (object.ReferenceEquals(dataContextCache[1], null))
                            {
                                dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                            }
                            return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr3Get();
                        }
                        else
                        {
                            if (((expressionId == 4)))
                            {
                                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                                if (object.ReferenceEquals(dataContextCache[0], null))
                                {
                                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                                }
                                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr4Get, compiledDataContext.ValueType___Expr4Set, expressionId, this.rootActivity, activityContext);
                            }
                            else
                            {
                                if (((expressionId == 5)))
                                {
                                    System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                                    if (object.ReferenceEquals(dataContextCache[1], null))
                                    {
                                        dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                                    }
                                    return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr5Get();
                                }
                            }
                        }
                    }
                }
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, System.Collections.Generic.IList<System.Activities.Location> locations)
        {
            if (((expressionId == 0)))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr0Get, compiledDataContext.ValueType___Expr0Set);
            }
            else
            {
                if (((expressionId == 1)))
                {
                    Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                    return compiledDataContext.ValueType___Expr1Get();
                }
                else
                {
                    if (((expressionId == 2)))
                    {
                        Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                        return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr2Get, compiledDataContext.ValueType___Expr2Set);
                    }
                    else
                    {
                        if (((expressionId == 3)))
                        {
                            Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                            return compiledDataContext.ValueType___Expr3Get();
                        }
                        else
                        {
                            if (((expressionId == 4)))
                            {
                                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                                return compiledDataContext.GetLocation(compiledDataContext.ValueType___Expr4Get, compiledDataContext.ValueType___Expr4Set);
                            }
                            else
                            {
                                if (((expressionId == 5)))
                                {
                                    Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                                    return compiledDataContext.ValueType___Expr5Get();
                                }
                            }
                        }
                    }
                }
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public bool CanExecuteExpression(System.Type type, string expressionText, bool isReference, System.Collections.Generic.IList<System.Activities.LocationReference> locations, ref int expressionId)
        {
            if (((isReference && ((type == typeof(string)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "nomFichierPDF", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 0;
                return true;
            }
            else
            {
                if (((!isReference && ((type == typeof(System.IO.StreamReader)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "new StreamReader(nomFichierPDF.Trim)", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
                {
                    expressionId = 1;
                    return true;
                }
                else
                {
                    if (((isReference && ((type == typeof(System.IO.StreamReader)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "streamReader", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
                    {
                        expressionId = 2;
                        return true;
                    }
                    else
                    {
                        if (((!isReference && ((type == typeof(System.Text.RegularExpressions.MatchCollection)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "regex.Matches(streamReader.ReadToEnd(),\"/Type\\s*/Page[^s]\")", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
                        {
                            expressionId = 3;
                            return true;
                        }
                        else
                        {
                            if (((isReference && ((type == typeof(System.Text.RegularExpressions.MatchCollection)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "nombrePages", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
                            {
                                expressionId = 4;
                                return true;
                            }
                            else
                            {
                                if (((!isReference && ((type == typeof(object)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"Nombre de pages du fichier PDF : \" + nombrePages.Count.ToString", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
                                {
                                    expressionId = 5;
                                    return true;
                                }
                            }
                        }
                    }
                }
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
            if (((expressionId == 0)))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr0GetTree();
            }
            else
            {
                if (((expressionId == 1)))
                {
                    return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr1GetTree();
                }
                else
                {
                    if (((expressionId == 2)))
                    {
                        return new Main_Expressions_TypedDataContext2(locationReferences).__Expr2GetTree();
                    }
                    else
                    {
                        if (((expressionId == 3)))
                        {
                            return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr3GetTree();
                        }
                        else
                        {
                            if (((expressionId == 4)))
                            {
                                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr4GetTree();
                            }
                            else
                            {
                                if (((expressionId == 5)))
                                {
                                    return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree();
                                }
                            }
                        }
                    }
                }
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

            protected System.IO.StreamReader streamReader
            {
                get
                {
                    return ((System.IO.StreamReader)(base.GetVariableValue((0 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((0 + this.locationsOffset), value);
                }
            }

            protected System.Text.RegularExpressions.MatchCollection nombrePages
            {
                get
                {
                    return ((System.Text.RegularExpressions.MatchCollection)(base.GetVariableValue((1 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((1 + this.locationsOffset), value);
                }
            }

            protected string nomFichierPDF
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
                System.Linq.Expressions.Expression<System.Func<string>> exp = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_nomFichierPDF", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[]
                {
                }, null)), new System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr0Get()
            {
                return this.nomFichierPDF;
            }

            public string ValueType___Expr0Get()
            {
                this.GetValueTypeValues();
                return this.__Expr0Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr0Set(string value)
            {
                this.nomFichierPDF = value;
            }

            public void ValueType___Expr0Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr0Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr2GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.IO.StreamReader>> exp = System.Linq.Expressions.Expression.Lambda<System.Func<System.IO.StreamReader>>(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_streamReader", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[]
                {
                }, null)), new System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.IO.StreamReader __Expr2Get()
            {
                return this.streamReader;
            }

            public System.IO.StreamReader ValueType___Expr2Get()
            {
                this.GetValueTypeValues();
                return this.__Expr2Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr2Set(System.IO.StreamReader value)
            {
                this.streamReader = value;
            }

            public void ValueType___Expr2Set(System.IO.StreamReader value)
            {
                this.GetValueTypeValues();
                this.__Expr2Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr4GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Text.RegularExpressions.MatchCollection>> exp = System.Linq.Expressions.Expression.Lambda<System.Func<System.Text.RegularExpressions.MatchCollection>>(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_nombrePages", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[]
                {
                }, null)), new System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Text.RegularExpressions.MatchCollection __Expr4Get()
            {
                return this.nombrePages;
            }

            public System.Text.RegularExpressions.MatchCollection ValueType___Expr4Get()
            {
                this.GetValueTypeValues();
                return this.__Expr4Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr4Set(System.Text.RegularExpressions.MatchCollection value)
            {
                this.nombrePages = value;
            }

            public void ValueType___Expr4Set(System.Text.RegularExpressions.MatchCollection value)
            {
                this.GetValueTypeValues();
                this.__Expr4Set(value);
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
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "streamReader", false) != 0)
                            || (locationReferences[(offset + 0)].Type != typeof(System.IO.StreamReader))))
                {
                    return false;
                }
                else
                {
                    if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "nombrePages", false) != 0)
                                || (locationReferences[(offset + 1)].Type != typeof(System.Text.RegularExpressions.MatchCollection))))
                    {
                        return false;
                    }
                    else
                    {
                        if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "nomFichierPDF", false) != 0)
                                    || (locationReferences[(offset + 2)].Type != typeof(string))))
                        {
                            return false;
                        }
                        else
                        {
                            return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset);
                        }
                    }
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

            protected System.IO.StreamReader streamReader
            {
                get
                {
                    return ((System.IO.StreamReader)(base.GetVariableValue((0 + this.locationsOffset))));
                }
            }

            protected System.Text.RegularExpressions.MatchCollection nombrePages
            {
                get
                {
                    return ((System.Text.RegularExpressions.MatchCollection)(base.GetVariableValue((1 + this.locationsOffset))));
                }
            }

            protected string nomFichierPDF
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
                System.Linq.Expressions.Expression<System.Func<System.IO.StreamReader>> exp = System.Linq.Expressions.Expression.Lambda<System.Func<System.IO.StreamReader>>(System.Linq.Expressions.Expression.New(typeof(System.IO.StreamReader).GetConstructor((System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[]
                {
                    typeof(string)
                }, null), new System.Linq.Expressions.Expression[]
                {
                    System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_nomFichierPDF", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[]
                    {
                    }, null)), typeof(string).GetMethod("Trim", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[]
                    {
                    }, null), new System.Linq.Expressions.Expression[0])
                }), new System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.IO.StreamReader __Expr1Get()
            {
                return new System.IO.StreamReader(this.nomFichierPDF.Trim());
            }

            public System.IO.StreamReader ValueType___Expr1Get()
            {
                this.GetValueTypeValues();
                return this.__Expr1Get();
            }

            internal System.Linq.Expressions.Expression __Expr3GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Text.RegularExpressions.MatchCollection>> exp = System.Linq.Expressions.Expression.Lambda<System.Func<System.Text.RegularExpressions.MatchCollection>>(System.Linq.Expressions.Expression.Call(null, typeof(System.Text.RegularExpressions.Regex).GetMethod("Matches", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static)), null, new System.Type[]
                {
                    typeof(string),
                    typeof(string)
                }, null), new System.Linq.Expressions.Expression[]
                {
                    System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_streamReader", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[]
                    {
                    }, null)), typeof(System.IO.StreamReader).GetMethod("ReadToEnd", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[]
                    {
                    }, null), new System.Linq.Expressions.Expression[0]),
                    System.Linq.Expressions.Expression.Constant("/Type\\s*/Page[^s]", typeof(string))
                }), new System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Text.RegularExpressions.MatchCollection __Expr3Get()
            {
                return System.Text.RegularExpressions.Regex.Matches(this.streamReader.ReadToEnd(), "/Type\\s*/Page[^s]");
            }

            public System.Text.RegularExpressions.MatchCollection ValueType___Expr3Get()
            {
                this.GetValueTypeValues();
                return this.__Expr3Get();
            }

            internal System.Linq.Expressions.Expression __Expr5GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> exp = System.Linq.Expressions.Expression.Lambda<System.Func<object>>(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static)), null, new System.Type[]
                {
                    typeof(string),
                    typeof(string)
                }, null), new System.Linq.Expressions.Expression[]
                {
                    System.Linq.Expressions.Expression.Constant("Nombre de pages du fichier PDF : ", typeof(string)),
                    System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_nombrePages", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[]
                    {
                    }, null)), typeof(System.Text.RegularExpressions.MatchCollection).GetMethod("get_Count", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[]
                    {
                    }, null)), typeof(int).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[]
                    {
                    }, null), new System.Linq.Expressions.Expression[0])
                }), typeof(object)), new System.Linq.Expressions.ParameterExpression[0]);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr5Get()
            {
                return ("Nombre de pages du fichier PDF : " + this.nombrePages.Count.ToString());
            }

            public object ValueType___Expr5Get()
            {
                this.GetValueTypeValues();
                return this.__Expr5Get();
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
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "streamReader", false) != 0)
                            || (locationReferences[(offset + 0)].Type != typeof(System.IO.StreamReader))))
                {
                    return false;
                }
                else
                {
                    if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "nombrePages", false) != 0)
                                || (locationReferences[(offset + 1)].Type != typeof(System.Text.RegularExpressions.MatchCollection))))
                    {
                        return false;
                    }
                    else
                    {
                        if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "nomFichierPDF", false) != 0)
                                    || (locationReferences[(offset + 2)].Type != typeof(string))))
                        {
                            return false;
                        }
                        else
                        {
                            return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
                        }
                    }
                }
            }
        }
    }
}
#pragma warning restore
