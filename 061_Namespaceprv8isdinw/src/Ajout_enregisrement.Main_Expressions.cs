namespace Namespace_prv8isdinw
{
    using System;
    using System.Activities;
    using System.Activities.XamlIntegration;
    using System.Collections.Generic;
    using System.Data;
    using System.CodeDom.Compiler;
    using System.ComponentModel;
    using System.Data.SqlTypes;
    using System.Diagnostics;
    using System.Diagnostics.CodeAnalysis;

    using System.Linq;
    using System.Linq.Expressions;
    using System.Net.Mime;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Text;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;

    [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
    [EditorBrowsable(EditorBrowsableState.Never)]
    [Browsable(false)]
    public class Main_Expressions : System.Activities.XamlIntegration.ICompiledExpressionRoot
    {
        private readonly Activity rootActivity;
        private object dataContextActivities;
        private bool forImplementation = true;

        public Main_Expressions(Activity rootActivity)
        {
            ArgumentNullException.ThrowIfNull(rootActivity);
            this.rootActivity = rootActivity;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        public string GetLanguage() => "VB";

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        public object InvokeExpression(int expressionId, IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext)
        {
            dataContextActivities ??= Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(this.rootActivity, this.forImplementation);

            if (expressionId == 0)
            {
                CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                compiledDataContextCache[0] ??= new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                Main_Expressions_TypedDataContext2 dataContext = (Main_Expressions_TypedDataContext2)compiledDataContextCache[0];
                return dataContext.GetLocation<string>(dataContext.ValueType___Expr0Get, dataContext.ValueType___Expr0Set, expressionId, this.rootActivity, activityContext);
            }
            if (expressionId == 1)
            {
                CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                compiledDataContextCache[0] ??= new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                Main_Expressions_TypedDataContext2 dataContext = (Main_Expressions_TypedDataContext2)compiledDataContextCache[0];
                return dataContext.GetLocation<string>(dataContext.ValueType___Expr1Get, dataContext.ValueType___Expr1Set, expressionId, this.rootActivity, activityContext);
            }
            if (expressionId == 2)
            {
                CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                compiledDataContextCache[0] ??= new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                Main_Expressions_TypedDataContext2 dataContext = (Main_Expressions_TypedDataContext2)compiledDataContextCache[0];
                return dataContext.GetLocation<int>(dataContext.ValueType___Expr2Get, dataContext.ValueType___Expr2Set, expressionId, this.rootActivity, activityContext);
            }
            if (expressionId == 3)
            {
                CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                compiledDataContextCache[0] ??= new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                Main_Expressions_TypedDataContext2 dataContext = (Main_Expressions_TypedDataContext2)compiledDataContextCache[0];
                return dataContext.GetLocation<string>(dataContext.ValueType___Expr3Get, dataContext.ValueType___Expr3Set, expressionId, this.rootActivity, activityContext);
            }
            if (expressionId == 4)
            {
                CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                compiledDataContextCache[0] ??= new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                Main_Expressions_TypedDataContext2 dataContext = (Main_Expressions_TypedDataContext2)compiledDataContextCache[0];
                return dataContext.GetLocation<string>(dataContext.ValueType___Expr4Get, dataContext.ValueType___Expr4Set, expressionId, this.rootActivity, activityContext);
            }
            if (expressionId == 5)
            {
                CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                compiledDataContextCache[1] ??= new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                Main_Expressions_TypedDataContext2_ForReadOnly dataContext = (Main_Expressions_TypedDataContext2_ForReadOnly)compiledDataContextCache[1];
                return dataContext.ValueType___Expr5Get();
            }
            if (expressionId == 6)
            {
                CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                compiledDataContextCache[0] ??= new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                Main_Expressions_TypedDataContext2 dataContext = (Main_Expressions_TypedDataContext2)compiledDataContextCache[0];
                return dataContext.GetLocation<string>(dataContext.ValueType___Expr6Get, dataContext.ValueType___Expr6Set, expressionId, this.rootActivity, activityContext);
            }
            if (expressionId == 7)
            {
                CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                compiledDataContextCache[1] ??= new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                Main_Expressions_TypedDataContext2_ForReadOnly dataContext = (Main_Expressions_TypedDataContext2_ForReadOnly)compiledDataContextCache[1];
                return (object)dataContext.ValueType___Expr7Get();
            }
            if (expressionId == 8)
            {
                CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                compiledDataContextCache[0] ??= new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                Main_Expressions_TypedDataContext2 dataContext = (Main_Expressions_TypedDataContext2)compiledDataContextCache[0];
                return dataContext.GetLocation<DataTable>(dataContext.ValueType___Expr8Get, dataContext.ValueType___Expr8Set, expressionId, this.rootActivity, activityContext);
            }
            if (expressionId == 9)
            {
                CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                compiledDataContextCache[1] ??= new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                Main_Expressions_TypedDataContext2_ForReadOnly dataContext = (Main_Expressions_TypedDataContext2_ForReadOnly)compiledDataContextCache[1];
                return dataContext.ValueType___Expr9Get();
            }
            if (expressionId == 10)
            {
                CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                compiledDataContextCache[1] ??= new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                Main_Expressions_TypedDataContext2_ForReadOnly dataContext = (Main_Expressions_TypedDataContext2_ForReadOnly)compiledDataContextCache[1];
                return (object)dataContext.ValueType___Expr10Get();
            }
            return null;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        public object InvokeExpression(int expressionId, IList<Location> locations)
        {
            if (expressionId == 0)
            {
                Main_Expressions_TypedDataContext2 dataContext = new(locations, true);
                return dataContext.GetLocation<string>(dataContext.ValueType___Expr0Get, dataContext.ValueType___Expr0Set);
            }
            if (expressionId == 1)
            {
                Main_Expressions_TypedDataContext2 dataContext = new(locations, true);
                return dataContext.GetLocation<string>(dataContext.ValueType___Expr1Get, dataContext.ValueType___Expr1Set);
            }
            if (expressionId == 2)
            {
                Main_Expressions_TypedDataContext2 dataContext = new(locations, true);
                return dataContext.GetLocation<int>(dataContext.ValueType___Expr2Get, dataContext.ValueType___Expr2Set);
            }
            if (expressionId == 3)
            {
                Main_Expressions_TypedDataContext2 dataContext = new(locations, true);
                return dataContext.GetLocation<string>(dataContext.ValueType___Expr3Get, dataContext.ValueType___Expr3Set);
            }
            if (expressionId == 4)
            {
                Main_Expressions_TypedDataContext2 dataContext = new(locations, true);
                return dataContext.GetLocation<string>(dataContext.ValueType___Expr4Get, dataContext.ValueType___Expr4Set);
            }
            if (expressionId == 5)
            {
                Main_Expressions_TypedDataContext2_ForReadOnly dataContext = new(locations, true);
                return dataContext.ValueType___Expr5Get();
            }
            if (expressionId == 6)
            {
                Main_Expressions_TypedDataContext2 dataContext = new(locations, true);
                return dataContext.GetLocation<string>(dataContext.ValueType___Expr6Get, dataContext.ValueType___Expr6Set);
            }
            if (expressionId == 7)
            {
                Main_Expressions_TypedDataContext2_ForReadOnly dataContext = new(locations, true);
                return (object)dataContext.ValueType___Expr7Get();
            }
            if (expressionId == 8)
            {
                Main_Expressions_TypedDataContext2 dataContext = new(locations, true);
                return dataContext.GetLocation<DataTable>(dataContext.ValueType___Expr8Get, dataContext.ValueType___Expr8Set);
            }
            if (expressionId == 9)
            {
                Main_Expressions_TypedDataContext2_ForReadOnly dataContext = new(locations, true);
                return dataContext.ValueType___Expr9Get();
            }
            if (expressionId == 10)
            {
                Main_Expressions_TypedDataContext2_ForReadOnly dataContext = new(locations, true);
                return (object)dataContext.ValueType___Expr10Get();
            }
            return null;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        public bool CanExecuteExpression(Type type, string expressionText, bool isReference, IList<System.Activities.LocationReference> locations, ref int expressionId)
        {
            if (isReference && type == typeof(string) && ((expressionText != null) && (Operators.CompareString(expressionText, "nom", false) == 0)) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))
            {
                expressionId = 0;
                return true;
            }
            if (isReference && type == typeof(string) && ((expressionText != null) && (Operators.CompareString(expressionText, "prenom", false) == 0)) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))
            {
                expressionId = 1;
                return true;
            }
            if (isReference && type == typeof(int) && ((expressionText != null) && (Operators.CompareString(expressionText, "age", false) == 0)) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))
            {
                expressionId = 2;
                return true;
            }
            if (isReference && type == typeof(string) && ((expressionText != null) && (Operators.CompareString(expressionText, "genre", false) == 0)) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))
            {
                expressionId = 3;
                return true;
            }
            if (isReference && type == typeof(string) && ((expressionText != null) && (Operators.CompareString(expressionText, "RequeteSQL", false) == 0)) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))
            {
                expressionId = 4;
                return true;
            }
            if (!isReference && type == typeof(string) && ((expressionText != null) && (Operators.CompareString(expressionText, "RequeteSQL + \"\'\" + nom + \"\'\" + \",\" + \"\'\" + prenom + \"\'\" +  \",\" + age.ToString + \",\" + \"\'\" + genre + \"\'\" + \")\"", false) == 0)) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
            {
                expressionId = 5;
                return true;
            }
            if (isReference && type == typeof(string) && ((expressionText != null) && (Operators.CompareString(expressionText, "RequeteSQL", false) == 0)) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))
            {
                expressionId = 6;
                return true;
            }
            if (!isReference && type == typeof(object) && ((expressionText != null) && (Operators.CompareString(expressionText, "\"Requête SQL : \" + RequeteSQL", false) == 0)) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
            {
                expressionId = 7;
                return true;
            }
            if (isReference && type == typeof(DataTable) && ((expressionText != null) && (Operators.CompareString(expressionText, "dataTablePersonnes", false) == 0)) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))
            {
                expressionId = 8;
                return true;
            }
            if (!isReference && type == typeof(string) && ((expressionText != null) && (Operators.CompareString(expressionText, "RequeteSQL", false) == 0)) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
            {
                expressionId = 9;
                return true;
            }
            if (!isReference && type == typeof(object) && ((expressionText != null) && (Operators.CompareString(expressionText, "\"Ajout  réussi\"", false) == 0)) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
            {
                expressionId = 10;
                return true;
            }
            expressionId = -1;
            return false;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        public IList<string> GetRequiredLocations(int expressionId) => new List<string>();

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        public Expression GetExpressionTreeForExpression(int expressionId, IList<System.Activities.LocationReference> locationReferences)
        {
            if (expressionId == 0)
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr0GetTree();
            }
            if (expressionId == 1)
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr1GetTree();
            }
            if (expressionId == 2)
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr2GetTree();
            }
            if (expressionId == 3)
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr3GetTree();
            }
            if (expressionId == 4)
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr4GetTree();
            }
            if (expressionId == 5)
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree();
            }
            if (expressionId == 6)
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr6GetTree();
            }
            if (expressionId == 7)
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree();
            }
            if (expressionId == 8)
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr8GetTree();
            }
            if (expressionId == 9)
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr9GetTree();
            }
            if (expressionId == 10)
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr10GetTree();
            }
            return null;
        }
        
        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        private class Main_Expressions_TypedDataContext0 : CompiledDataContext
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext0(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount);
                }
            }
            
            public Main_Expressions_TypedDataContext0(System.Collections.Generic.IList<Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount);
                }
            }

            public Main_Expressions_TypedDataContext0(IList<System.Activities.LocationReference> locationReferences) : base(locationReferences)
            {
            }

            internal static object GetDataContextActivitiesHelper(Activity compiledRoot, bool forImplementation) => CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);

            internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount) => CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }

            public static bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount && (locationReferences.Count < 0))
                {
                    return false;
                }
                Main_Expressions_TypedDataContext0.expectedLocationsCount = 0;

                return true;
            }
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        private class Main_Expressions_TypedDataContext0_ForReadOnly : CompiledDataContext
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext0_ForReadOnly(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount);
                }
            }

            public Main_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount);
                }
            }

            public Main_Expressions_TypedDataContext0_ForReadOnly(IList<System.Activities.LocationReference> locationReferences) : base(locationReferences)
            {
            }

            internal static object GetDataContextActivitiesHelper(Activity compiledRoot, bool forImplementation) => CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);

            internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount) => CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }
            
            public static bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount && (locationReferences.Count < 0))
                {
                    return false;
                }
                Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0;
                return true;
            }
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        private class Main_Expressions_TypedDataContext1 : Main_Expressions_TypedDataContext0
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext1(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount);
                }
            }

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount);
                }
            }

            public Main_Expressions_TypedDataContext1(IList<System.Activities.LocationReference> locationReferences) : base(locationReferences)
            {
            }

            internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount) => CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);

            public new virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            
            public new static bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount && (locationReferences.Count < 0))
                {
                    return false;
                }
                Main_Expressions_TypedDataContext1.expectedLocationsCount = 0;
                return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset);
            }
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        private class Main_Expressions_TypedDataContext1_ForReadOnly : Main_Expressions_TypedDataContext0_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext1_ForReadOnly(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount);
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount);
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(IList<System.Activities.LocationReference> locationReferences) : base(locationReferences)
            {
            }

            internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount) => CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);

            public new virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            public new static bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount && (locationReferences.Count < 0))
                {
                    return false;
                }
                Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0;
                return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        private class Main_Expressions_TypedDataContext2 : Main_Expressions_TypedDataContext1
        {
            private int locationsOffset;
            private static int expectedLocationsCount;
            protected int age;

            public Main_Expressions_TypedDataContext2(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount);
                }
            }

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount);
                }
            }

            public Main_Expressions_TypedDataContext2(IList<System.Activities.LocationReference> locationReferences) : base(locationReferences)
            {
            }

            protected DataTable dataTablePersonnes
            {
                get => (DataTable)this.GetVariableValue((0 + this.locationsOffset));
                set => this.SetVariableValue((0 + this.locationsOffset), value);
            }
            
            protected string nom
            {
                get => Conversions.ToString(this.GetVariableValue((1 + this.locationsOffset)));
                set => this.SetVariableValue((1 + this.locationsOffset), value);
            }

            protected string prenom
            {
                get => Conversions.ToString(this.GetVariableValue((2 + this.locationsOffset)));
                set => this.SetVariableValue((2 + this.locationsOffset), value);
            }
            
            protected string genre
            {
                get => Conversions.ToString(this.GetVariableValue((4 + this.locationsOffset)));
                set => this.SetVariableValue((4 + this.locationsOffset), value);
            }

            protected string RequeteSQL
            {
                get => Conversions.ToString(this.GetVariableValue((5 + this.locationsOffset)));
                set => this.SetVariableValue((5 + this.locationsOffset), value);
            }

            internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount) => CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);

            public new virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal Expression __Expr0GetTree() => this.RewriteExpressionTree(Expression.Lambda<System.Func<string>>(Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_nom", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null))));

            [DebuggerHidden()]
            public string __Expr0Get() => this.nom;

            public string ValueType___Expr0Get()
            {
                this.GetValueTypeValues();
                return this.__Expr0Get();
            }

            [DebuggerHidden()]
            public void __Expr0Set(string value)
            {
                this.nom = value;
            }

            public void ValueType___Expr0Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr0Set(value);
                this.SetValueTypeValues();
            }

            internal Expression __Expr1GetTree() => this.RewriteExpressionTree(Expression.Lambda<System.Func<string>>(Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_prenom", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null))));

            [DebuggerHidden()]
            public string __Expr1Get() => this.prenom;

            public string ValueType___Expr1Get()
            {
                this.GetValueTypeValues();
                return this.__Expr1Get();
            }

            [DebuggerHidden()]
            public void __Expr1Set(string value)
            {
                this.prenom = value;
            }

            public void ValueType___Expr1Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr1Set(value);
                this.SetValueTypeValues();
            }

            internal Expression __Expr2GetTree() => this.RewriteExpressionTree(Expression.Lambda<System.Func<int>>(Expression.Field(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetField("age", BindingFlags.NonPublic | BindingFlags.Instance))));

            [DebuggerHidden()]
            public int __Expr2Get() => this.age;

            public int ValueType___Expr2Get()
            {
                this.GetValueTypeValues();
                return this.__Expr2Get();
            }

            [DebuggerHidden()]
            public void __Expr2Set(int value)
            {
                this.age = value;
            }

            public void ValueType___Expr2Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr2Set(value);
                this.SetValueTypeValues();
            }

            internal Expression __Expr3GetTree() => this.RewriteExpressionTree(Expression.Lambda<System.Func<string>>(Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_genre", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null))));

            [DebuggerHidden()]
            public string __Expr3Get() => this.genre;

            public string ValueType___Expr3Get()
            {
                this.GetValueTypeValues();
                return this.__Expr3Get();
            }

            [DebuggerHidden()]
            public void __Expr3Set(string value)
            {
                this.genre = value;
            }

            public void ValueType___Expr3Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr3Set(value);
                this.SetValueTypeValues();
            }

            internal Expression __Expr4GetTree() => this.RewriteExpressionTree(Expression.Lambda<System.Func<string>>(Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_RequeteSQL", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null))));

            [DebuggerHidden()]
            public string __Expr4Get() => this.RequeteSQL;

            public string ValueType___Expr4Get()
            {
                this.GetValueTypeValues();
                return this.__Expr4Get();
            }

            [DebuggerHidden()]
            public void __Expr4Set(string value)
            {
                this.RequeteSQL = value;
            }

            public void ValueType___Expr4Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr4Set(value);
                this.SetValueTypeValues();
            }

            internal Expression __Expr6GetTree() => this.RewriteExpressionTree(Expression.Lambda<System.Func<string>>(Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_RequeteSQL", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null))));

            [DebuggerHidden()]
            public string __Expr6Get() => this.RequeteSQL;

            public string ValueType___Expr6Get()
            {
                this.GetValueTypeValues();
                return this.__Expr6Get();
            }

            [DebuggerHidden()]
            public void __Expr6Set(string value)
            {
                this.RequeteSQL = value;
            }

            public void ValueType___Expr6Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr6Set(value);
                this.SetValueTypeValues();
            }

            internal Expression __Expr8GetTree() => this.RewriteExpressionTree(Expression.Lambda<System.Func<DataTable>>(Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_dataTablePersonnes", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null))));

            [DebuggerHidden()]
            public DataTable __Expr8Get() => this.dataTablePersonnes;

            public DataTable ValueType___Expr8Get()
            {
                this.GetValueTypeValues();
                return this.__Expr8Get();
            }

            [DebuggerHidden()]
            public void __Expr8Set(DataTable value)
            {
                this.dataTablePersonnes = value;
            }

            public void ValueType___Expr8Set(DataTable value)
            {
                this.GetValueTypeValues();
                this.__Expr8Set(value);
                this.SetValueTypeValues();
            }

            protected override void GetValueTypeValues()
            {
                this.age = Conversions.ToInteger(this.GetVariableValue((3 + this.locationsOffset)));
                base.GetValueTypeValues();
            }

            protected override void SetValueTypeValues()
            {
                this.SetVariableValue((3 + this.locationsOffset), this.age);
                base.SetValueTypeValues();
            }
            
            public new static bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount && (locationReferences.Count < 6))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 6);
                }
                Main_Expressions_TypedDataContext2.expectedLocationsCount = 6;
                if (((((((Operators.CompareString(locationReferences[(offset + 0)].Name, "dataTablePersonnes", false) != 0) || (locationReferences[(offset + 0)].Type != typeof(DataTable))) || ((Operators.CompareString(locationReferences[(offset + 1)].Name, "nom", false) != 0) || (locationReferences[(offset + 1)].Type != typeof(string)))) || ((Operators.CompareString(locationReferences[(offset + 2)].Name, "prenom", false) != 0) || (locationReferences[(offset + 2)].Type != typeof(string)))) || ((Operators.CompareString(locationReferences[(offset + 4)].Name, "genre", false) != 0) || (locationReferences[(offset + 4)].Type != typeof(string)))) || ((Operators.CompareString(locationReferences[(offset + 5)].Name, "RequeteSQL", false) != 0) || (locationReferences[(offset + 5)].Type != typeof(string)))) || ((Operators.CompareString(locationReferences[(offset + 3)].Name, "age", false) != 0) || (locationReferences[(offset + 3)].Type != typeof(int))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset);
            }
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        [Browsable(false)]
        private class Main_Expressions_TypedDataContext2_ForReadOnly : Main_Expressions_TypedDataContext1_ForReadOnly
        {
            private int locationsOffset;
            private static int expectedLocationsCount;
            protected int age;

            public Main_Expressions_TypedDataContext2_ForReadOnly(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount);
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount);
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(IList<System.Activities.LocationReference> locationReferences) : base(locationReferences)
            {
            }

            protected DataTable dataTablePersonnes
            {
                get => (DataTable)this.GetVariableValue((0 + this.locationsOffset));
            }

            protected string nom
            {
                get => Conversions.ToString(this.GetVariableValue((1 + this.locationsOffset)));
            }

            protected string prenom
            {
                get => Conversions.ToString(this.GetVariableValue((2 + this.locationsOffset)));
            }

            protected string genre
            {
                get => Conversions.ToString(this.GetVariableValue((4 + this.locationsOffset)));
            }

            protected string RequeteSQL
            {
                get => Conversions.ToString(this.GetVariableValue((5 + this.locationsOffset)));
            }

            internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount) => CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);

            public new virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            private static string EscapeSqlLiteral(string value) => value?.Replace("\'", "\'\'");
            
            internal Expression __Expr5GetTree() => this.RewriteExpressionTree(Expression.Lambda<System.Func<string>>(Expression.Call(null, typeof(string).GetMethod("Concat", BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.Static, null, new Type[] { typeof(string[]) }, null), Expression.NewArrayInit(typeof(string), Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_RequeteSQL", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null)), Expression.Constant("\'", typeof(string)), Expression.Call(null, typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("EscapeSqlLiteral", BindingFlags.NonPublic | BindingFlags.Static), Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_nom", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null))), Expression.Constant("\',\'", typeof(string)), Expression.Call(null, typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("EscapeSqlLiteral", BindingFlags.NonPublic | BindingFlags.Static), Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_prenom", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null))), Expression.Constant("\',", typeof(string)), Expression.Call(Expression.Field(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("age", BindingFlags.NonPublic | BindingFlags.Instance)), typeof(int).GetMethod("ToString", BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null)), Expression.Constant(",\'", typeof(string)), Expression.Call(null, typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("EscapeSqlLiteral", BindingFlags.NonPublic | BindingFlags.Static), Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_genre", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null))), Expression.Constant("\')", typeof(string))))));

            [DebuggerHidden()]
            public string __Expr5Get() => (((((this.RequeteSQL + "\'") + EscapeSqlLiteral(this.nom)) + "\',\'") + EscapeSqlLiteral(this.prenom)) + "\',") + this.age.ToString() + ",\'" + EscapeSqlLiteral(this.genre) + "\')";

            public string ValueType___Expr5Get()
            {
                this.GetValueTypeValues();
                return this.__Expr5Get();
            }

            internal Expression __Expr7GetTree() => this.RewriteExpressionTree(Expression.Lambda<System.Func<object>>(Expression.Convert(Expression.Call(null, typeof(string).GetMethod("Concat", BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.Static, null, new Type[] { typeof(string), typeof(string) }, null), Expression.Constant("Requête SQL : ", typeof(string)), Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_RequeteSQL", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null))), typeof(object))));

            [DebuggerHidden()]
            public object __Expr7Get() => "Requête SQL : " + this.RequeteSQL;

            public object ValueType___Expr7Get()
            {
                this.GetValueTypeValues();
                return this.__Expr7Get();
            }

            internal Expression __Expr9GetTree() => this.RewriteExpressionTree(Expression.Lambda<System.Func<string>>(Expression.Property(Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_RequeteSQL", BindingFlags.NonPublic | BindingFlags.Instance, null, Array.Empty<Type>(), null))));

            [DebuggerHidden()]
            public string __Expr9Get() => this.RequeteSQL;

            public string ValueType___Expr9Get()
            {
                this.GetValueTypeValues();
                return this.__Expr9Get();
            }

            internal Expression __Expr10GetTree() => this.RewriteExpressionTree(Expression.Lambda<System.Func<object>>(Expression.Convert(Expression.Constant("Ajout  réussi", typeof(string)), typeof(object))));

            [DebuggerHidden()]
            public object __Expr10Get() => "Ajout  réussi";

            public object ValueType___Expr10Get()
            {
                this.GetValueTypeValues();
                return this.__Expr10Get();
            }

            protected override void GetValueTypeValues()
            {
                this.age = Conversions.ToInteger(this.GetVariableValue((3 + this.locationsOffset)));
                base.GetValueTypeValues();
            }
            
            public new static bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (validateLocationCount && (locationReferences.Count < 6))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = (locationReferences.Count - 6);
                }
                Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 6;
                if (((((((Operators.CompareString(locationReferences[(offset + 0)].Name, "dataTablePersonnes", false) != 0) || (locationReferences[(offset + 0)].Type != typeof(DataTable))) || ((Operators.CompareString(locationReferences[(offset + 1)].Name, "nom", false) != 0) || (locationReferences[(offset + 1)].Type != typeof(string)))) || ((Operators.CompareString(locationReferences[(offset + 2)].Name, "prenom", false) != 0) || (locationReferences[(offset + 2)].Type != typeof(string)))) || ((Operators.CompareString(locationReferences[(offset + 4)].Name, "genre", false) != 0) || (locationReferences[(offset + 4)].Type != typeof(string)))) || ((Operators.CompareString(locationReferences[(offset + 5)].Name, "RequeteSQL", false) != 0) || (locationReferences[(offset + 5)].Type != typeof(string)))) || ((Operators.CompareString(locationReferences[(offset + 3)].Name, "age", false) != 0) || (locationReferences[(offset + 3)].Type != typeof(int))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
    }
}
