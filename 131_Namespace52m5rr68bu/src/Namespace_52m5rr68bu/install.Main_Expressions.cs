namespace Namespace_52m5rr68bu
{
    #region
    using System;
    using System.Activities;
    using System.Activities.Expressions;
    using System.Activities.Statements;
    using System.Activities.Validation;
    using System.Activities.XamlIntegration;
    using System.AddIn;
    using System.Collections;
    using System.Collections.Generic;
    using System.CodeDom;
    using System.CodeDom.Compiler;
    using System.Diagnostics;
    using System.Linq;
    using System.Linq.Expressions;
    using System.Management;
    using System.Net.Mail;
    using System.Reflection;
    using System.Resources;
    using System.Runtime.CompilerServices;
    using System.Security;
    using System.Security.Cryptography;
    using System.Security.Cryptography.X509Certificates;
    using System.Text;
    using System.Xml.XPath;
    using System.Xml.Xsl;
    using System.ComponentModel;
    using Microsoft.VisualBasic.CompilerServices;
    using UiPath.Core;
    using UiPath.Core.Activities;
    using UiPath.Core.Activities.Storage;
    using UiPath.Orchestrator.Client.Models;
    using UiPath.Orchestrator.Client.Services;
    using UiPath.Studio.Constants;
    using UiPath.OrchestratorService.Activities.Blocks;
    using UiPath.OrchestratorService.Activities.Jobs.Conversation;
    using UiPath.OrchestratorService.Activities.Storage;
    using UiPath.Web.Activities.Http.Models;
    using UiPath.Web.Activities.Http;
    using System.Data.SqlClient;
    using System.Data.OleDb;
    using UiPath.Core.Activities.System;
    using UiPath.Database;
    using UiPath.Database.Activities;
    using UiPath.Database.Enums;
    using UiPath.Excel;
    using UiPath.Excel.Activities;
    using UiPath.Excel.Activities.API;
    using UiPath.Excel.Activities.API.Models;
    using UiPath.Excel.Activities.Properties;
    using UiPath.Excel.Activities.Design;
    using UiPath.Excel.Enums;
    using UiPath.Testing.Enums;
    using UiPath.Testing.Exceptions;
    using UiPath.Testing.Activities.TestData;
    using UiPath.Testing.Activities.TestDataQueues.Enums;
    using UiPath.Testing.Activities.TestDataQueues.Exceptions;
    using UiPath.Persistence.Activities;
    using System.Windows.Interactivity;
    #endregion
    
    public class Main_Expressions : System.Activities.XamlIntegration.ICompiledExpressionRoot
    {

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public string GetLanguage()
        {
            return "VB";
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext)
        {
            if ((this.dataContextActivities == null))
            {
                this.dataContextActivities = Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(this.rootActivity, this.forImplementation);
            }
            if ((expressionId == 0))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContexts = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if ((dataContexts[0] == null))
                {
                    dataContexts[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContexts[0])).ValueType___Expr0Get();
            }
            if ((expressionId == 1))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContexts1 = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if ((dataContexts1[1] == null))
                {
                    dataContexts1[1] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 currentDataContext = ((Main_Expressions_TypedDataContext2)(dataContexts1[1]));
                return currentDataContext.GetLocation(delegate() { return currentDataContext.ValueType___Expr1Get(); }, delegate(string value) { currentDataContext.ValueType___Expr1Set(value); }, expressionId, this.rootActivity, activityContext);
            }
            if ((expressionId == 2))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContexts2 = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if ((dataContexts2[0] == null))
                {
                    dataContexts2[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContexts2[0])).ValueType___Expr2Get();
            }
            if ((expressionId == 3))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContexts3 = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if ((dataContexts3[1] == null))
                {
                    dataContexts3[1] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 currentDataContext1 = ((Main_Expressions_TypedDataContext2)(dataContexts3[1]));
                return currentDataContext1.GetLocation(delegate() { return currentDataContext1.ValueType___Expr3Get(); }, delegate(Newtonsoft.Json.Linq.JArray value) { currentDataContext1.ValueType___Expr3Set(value); }, expressionId, this.rootActivity, activityContext);
            }
            if ((expressionId == 4))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContexts4 = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if ((dataContexts4[0] == null))
                {
                    dataContexts4[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContexts4[0])).ValueType___Expr4Get();
            }
            if ((expressionId == 5))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContexts5 = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if ((dataContexts5[0] == null))
                {
                    dataContexts5[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContexts5[0])).ValueType___Expr5Get();
            }
            if ((expressionId == 6))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContexts6 = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if ((dataContexts6[0] == null))
                {
                    dataContexts6[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContexts6[0])).ValueType___Expr6Get();
            }
            return null;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, IList<System.Activities.Location> locations)
        {
            if ((expressionId == 0))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly current = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return current.ValueType___Expr0Get();
            }
            if ((expressionId == 1))
            {
                Main_Expressions_TypedDataContext2 current1 = new Main_Expressions_TypedDataContext2(locations, true);
                return current1.GetLocation(delegate() { return current1.ValueType___Expr1Get(); }, delegate(string value) { current1.ValueType___Expr1Set(value); });
            }
            if ((expressionId == 2))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly current2 = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return current2.ValueType___Expr2Get();
            }
            if ((expressionId == 3))
            {
                Main_Expressions_TypedDataContext2 current3 = new Main_Expressions_TypedDataContext2(locations, true);
                return current3.GetLocation(delegate() { return current3.ValueType___Expr3Get(); }, delegate(Newtonsoft.Json.Linq.JArray value) { current3.ValueType___Expr3Set(value); });
            }
            if ((expressionId == 4))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly current4 = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return current4.ValueType___Expr4Get();
            }
            if ((expressionId == 5))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly current5 = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return current5.ValueType___Expr5Get();
            }
            if ((expressionId == 6))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly current6 = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return current6.ValueType___Expr6Get();
            }
            return null;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public bool CanExecuteExpression(Type type, string expressionText, bool isReference, IList<System.Activities.LocationReference> locations, ref int expressionId)
        {
            if (((isReference == false) 
                        && (type == typeof(string))))
            {
                if ((Operators.CompareString(expressionText, "Nothing", false) == 0))
                {
                    if ((Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) == true))
                    {
                        expressionId = 0;
                        return true;
                    }
                }
            }
            if (((isReference == true) 
                        && (type == typeof(string))))
            {
                if ((Operators.CompareString(expressionText, "listeVoitures", false) == 0))
                {
                    if ((Main_Expressions_TypedDataContext2.Validate(locations, true, 0) == true))
                    {
                        expressionId = 1;
                        return true;
                    }
                }
            }
            if (((isReference == false) 
                        && (type == typeof(string))))
            {
                if ((Operators.CompareString(expressionText, "Nothing", false) == 0))
                {
                    if ((Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) == true))
                    {
                        expressionId = 2;
                        return true;
                    }
                }
            }
            if (((isReference == true) 
                        && (type == typeof(Newtonsoft.Json.Linq.JArray))))
            {
                if ((Operators.CompareString(expressionText, "tableauVoitures", false) == 0))
                {
                    if ((Main_Expressions_TypedDataContext2.Validate(locations, true, 0) == true))
                    {
                        expressionId = 3;
                        return true;
                    }
                }
            }
            if (((isReference == false) 
                        && (type == typeof(string))))
            {
                if ((Operators.CompareString(expressionText, "listeVoitures", false) == 0))
                {
                    if ((Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) == true))
                    {
                        expressionId = 4;
                        return true;
                    }
                }
            }
            if (((isReference == false) 
                        && (type == typeof(object))))
            {
                if ((Operators.CompareString(expressionText, "\"1ère voiture : \" + tableauVoitures(0).ToString", false) == 0))
                {
                    if ((Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) == true))
                    {
                        expressionId = 5;
                        return true;
                    }
                }
            }
            if (((isReference == false) 
                        && (type == typeof(object))))
            {
                if ((Operators.CompareString(expressionText, "\"Marque : \" + tableauVoitures(0)(\"marque\").ToString + VbCrLf + \"Modèle : \" + tableauVoitures(0)(\"modele\").ToString + VbCrLf + \"Cylindrée : \" + tableauVoitures(0)(\"cylindree\").ToString + VbCrLf + \"Puissance : \" + tableauVoitures(0)(\"puissance\").ToString + VbCrLf +\"Vitesse de pointe  : \" + tableauVoitures(0)(\"vitesse_pointe\").ToString", false) == 0))
                {
                    if ((Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) == true))
                    {
                        expressionId = 6;
                        return true;
                    }
                }
            }
            expressionId = -1;
            return false;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public IList<string> GetRequiredLocations(int expressionId)
        {
            return new List<String>();
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public System.Linq.Expressions.Expression GetExpressionTreeForExpression(int expressionId, IList<System.Activities.LocationReference> locationReferences)
        {
            if ((expressionId == 0))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr0GetTree();
            }
            if ((expressionId == 1))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr1GetTree();
            }
            if ((expressionId == 2))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree();
            }
            if ((expressionId == 3))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr3GetTree();
            }
            if ((expressionId == 4))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr4GetTree();
            }
            if ((expressionId == 5))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree();
            }
            if ((expressionId == 6))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr6GetTree();
            }
            return null;
        }

        private System.Activities.Activity rootActivity;

        private object dataContextActivities;

        private bool forImplementation;

        public Main_Expressions(System.Activities.Activity rootActivity)
        {
            this.forImplementation = true;
            if ((rootActivity == null))
            {
                throw new System.ArgumentNullException("rootActivity");
            }
            this.rootActivity = rootActivity;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext0 : System.Activities.XamlIntegration.CompiledDataContext
        {

            public Main_Expressions_TypedDataContext0(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0(IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0(IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static object GetDataContextActivitiesHelper(Activity compiledRoot, bool forImplementation)
            {
                return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
            }

            internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }

            public static bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount == true) 
                            && (locationReferences.Count < 0)))
                {
                    return false;
                }
                Main_Expressions_TypedDataContext0.expectedLocationsCount = 0;
                return true;
            }

            private int locationsOffset;

            private static int expectedLocationsCount;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext0_ForReadOnly : System.Activities.XamlIntegration.CompiledDataContext
        {

            public Main_Expressions_TypedDataContext0_ForReadOnly(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0_ForReadOnly(IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0_ForReadOnly(IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static object GetDataContextActivitiesHelper(Activity compiledRoot, bool forImplementation)
            {
                return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
            }

            internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }

            public static bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount == true) 
                            && (locationReferences.Count < 0)))
                {
                    return false;
                }
                Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0;
                return true;
            }

            private int locationsOffset;

            private static int expectedLocationsCount;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext1 : Main_Expressions_TypedDataContext0
        {

            public Main_Expressions_TypedDataContext1(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1(IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1(IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual new void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            public static new bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount == true) 
                            && (locationReferences.Count < 0)))
                {
                    return false;
                }
                Main_Expressions_TypedDataContext1.expectedLocationsCount = 0;
                if ((Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset) == false))
                {
                    return false;
                }
                return true;
            }

            private int locationsOffset;

            private static int expectedLocationsCount;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext1_ForReadOnly : Main_Expressions_TypedDataContext0_ForReadOnly
        {

            public Main_Expressions_TypedDataContext1_ForReadOnly(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual new void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            public static new bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount == true) 
                            && (locationReferences.Count < 0)))
                {
                    return false;
                }
                Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 0;
                if ((Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset) == false))
                {
                    return false;
                }
                return true;
            }

            private int locationsOffset;

            private static int expectedLocationsCount;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext2 : Main_Expressions_TypedDataContext1
        {

            public Main_Expressions_TypedDataContext2(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2(IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2(IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected string listeVoitures
            {
                get
                {
                    return Conversions.ToString(this.GetVariableValue((0 + this.locationsOffset)));
                }
                set
                {
                    this.SetVariableValue((0 + this.locationsOffset), value);
                }
            }

            protected Newtonsoft.Json.Linq.JArray tableauVoitures
            {
                get
                {
                    return ((Newtonsoft.Json.Linq.JArray)(this.GetVariableValue((1 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((1 + this.locationsOffset), value);
                }
            }

            internal static new CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual new void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr1GetTree()
            {
                System.Linq.Expressions.Expression<Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<Func<string>>(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions.Main_Expressions_TypedDataContext2)), typeof(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_listeVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new Type[0], null)));
                return this.RewriteExpressionTree(lambda);
            }

            [DebuggerHidden()]
            public string __Expr1Get()
            {
                return this.listeVoitures;
            }

            public string ValueType___Expr1Get()
            {
                this.GetValueTypeValues();
                return this.__Expr1Get();
            }

            [DebuggerHidden()]
            public void __Expr1Set(string value)
            {
                this.listeVoitures = value;
            }

            public void ValueType___Expr1Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr1Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr3GetTree()
            {
                System.Linq.Expressions.Expression<Func<Newtonsoft.Json.Linq.JArray>> lambda = System.Linq.Expressions.Expression.Lambda<Func<Newtonsoft.Json.Linq.JArray>>(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions.Main_Expressions_TypedDataContext2)), typeof(Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new Type[0], null)));
                return this.RewriteExpressionTree(lambda);
            }

            [DebuggerHidden()]
            public Newtonsoft.Json.Linq.JArray __Expr3Get()
            {
                return this.tableauVoitures;
            }

            public Newtonsoft.Json.Linq.JArray ValueType___Expr3Get()
            {
                this.GetValueTypeValues();
                return this.__Expr3Get();
            }

            [DebuggerHidden()]
            public void __Expr3Set(Newtonsoft.Json.Linq.JArray value)
            {
                this.tableauVoitures = value;
            }

            public void ValueType___Expr3Set(Newtonsoft.Json.Linq.JArray value)
            {
                this.GetValueTypeValues();
                this.__Expr3Set(value);
                this.SetValueTypeValues();
            }

            public static new bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount == true) 
                            && (locationReferences.Count < 2)))
                {
                    return false;
                }
                if ((validateLocationCount == true))
                {
                    offset = (locationReferences.Count - 2);
                }
                Main_Expressions_TypedDataContext2.expectedLocationsCount = 2;
                if (((Operators.CompareString(locationReferences[(offset + 0)].Name, "listeVoitures", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Operators.CompareString(locationReferences[(offset + 1)].Name, "tableauVoitures", false) != 0) 
                            || (locationReferences[(offset + 1)].Type != typeof(Newtonsoft.Json.Linq.JArray))))
                {
                    return false;
                }
                if ((Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset) == false))
                {
                    return false;
                }
                return true;
            }

            private int locationsOffset;

            private static int expectedLocationsCount;
        }

        [GeneratedCode("UiPath.Workflow", "6.0.0.0")]
        [Browsable(false)]
        [EditorBrowsable(EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext2_ForReadOnly : Main_Expressions_TypedDataContext1_ForReadOnly
        {

            public Main_Expressions_TypedDataContext2_ForReadOnly(IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected string listeVoitures
            {
                get
                {
                    return Conversions.ToString(this.GetVariableValue((0 + this.locationsOffset)));
                }
            }

            protected Newtonsoft.Json.Linq.JArray tableauVoitures
            {
                get
                {
                    return ((Newtonsoft.Json.Linq.JArray)(this.GetVariableValue((1 + this.locationsOffset))));
                }
            }

            internal static new CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual new void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr0GetTree()
            {
                System.Linq.Expressions.Expression<Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<Func<string>>(System.Linq.Expressions.Expression.Constant(null, typeof(string)));
                return this.RewriteExpressionTree(lambda);
            }

            [DebuggerHidden()]
            public string __Expr0Get()
            {
                return null;
            }

            public string ValueType___Expr0Get()
            {
                this.GetValueTypeValues();
                return this.__Expr0Get();
            }

            internal System.Linq.Expressions.Expression __Expr2GetTree()
            {
                System.Linq.Expressions.Expression<Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<Func<string>>(System.Linq.Expressions.Expression.Constant(null, typeof(string)));
                return this.RewriteExpressionTree(lambda);
            }

            [DebuggerHidden()]
            public string __Expr2Get()
            {
                return null;
            }

            public string ValueType___Expr2Get()
            {
                this.GetValueTypeValues();
                return this.__Expr2Get();
            }

            internal System.Linq.Expressions.Expression __Expr4GetTree()
            {
                System.Linq.Expressions.Expression<Func<string>> lambda = System.Linq.Expressions.Expression.Lambda<Func<string>>(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_listeVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new Type[0], null)));
                return this.RewriteExpressionTree(lambda);
            }

            [DebuggerHidden()]
            public string __Expr4Get()
            {
                return this.listeVoitures;
            }

            public string ValueType___Expr4Get()
            {
                this.GetValueTypeValues();
                return this.__Expr4Get();
            }

            internal System.Linq.Expressions.Expression __Expr5GetTree()
            {
                System.Linq.Expressions.Expression<Func<object>> lambda = System.Linq.Expressions.Expression.Lambda<Func<object>>(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static)), null, new Type[2] {
                                typeof(string),
                                typeof(string)}, null), new System.Linq.Expressions.Expression[2] {
                            System.Linq.Expressions.Expression.Constant("1ère voiture : ", typeof(string)),
                            System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[1] {
                                    typeof(int)}, null), new System.Linq.Expressions.Expression[1] {
                                    System.Linq.Expressions.Expression.Constant(0, typeof(int))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[0], null))}), typeof(object)));
                return this.RewriteExpressionTree(lambda);
            }

            [DebuggerHidden()]
            public object __Expr5Get()
            {
                return ("1ère voiture : " + this.tableauVoitures[0].ToString());
            }

            public object ValueType___Expr5Get()
            {
                this.GetValueTypeValues();
                return this.__Expr5Get();
            }

            internal System.Linq.Expressions.Expression __Expr6GetTree()
            {
                System.Linq.Expressions.Expression<Func<object>> lambda = System.Linq.Expressions.Expression.Lambda<Func<object>>(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static)), null, new Type[1] {
                                typeof(string[])}, null), System.Linq.Expressions.Expression.NewArrayInit(typeof(string), new System.Linq.Expressions.Expression[10] {
                                    System.Linq.Expressions.Expression.Constant("Marque : ", typeof(string)),
                                    System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[1] {
                                            typeof(int)}, null), new System.Linq.Expressions.Expression[1] {
                                            System.Linq.Expressions.Expression.Constant(0, typeof(int))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[1] {
                                            typeof(object)}, null), new System.Linq.Expressions.Expression[1] {
                                            System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("marque", typeof(string)), typeof(object))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[0], null)),
                                    System.Linq.Expressions.Expression.Constant("\r\nModèle : ", typeof(string)),
                                    System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[1] {
                                            typeof(int)}, null), new System.Linq.Expressions.Expression[1] {
                                            System.Linq.Expressions.Expression.Constant(0, typeof(int))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[1] {
                                            typeof(object)}, null), new System.Linq.Expressions.Expression[1] {
                                            System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("modele", typeof(string)), typeof(object))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[0], null)),
                                    System.Linq.Expressions.Expression.Constant("\r\nCylindrée : ", typeof(string)),
                                    System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[1] {
                                            typeof(int)}, null), new System.Linq.Expressions.Expression[1] {
                                            System.Linq.Expressions.Expression.Constant(0, typeof(int))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[1] {
                                            typeof(object)}, null), new System.Linq.Expressions.Expression[1] {
                                            System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("cylindree", typeof(string)), typeof(object))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[0], null)),
                                    System.Linq.Expressions.Expression.Constant("\r\nPuissance : ", typeof(string)),
                                    System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[1] {
                                            typeof(int)}, null), new System.Linq.Expressions.Expression[1] {
                                            System.Linq.Expressions.Expression.Constant(0, typeof(int))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[1] {
                                            typeof(object)}, null), new System.Linq.Expressions.Expression[1] {
                                            System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("puissance", typeof(string)), typeof(object))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[0], null)),
                                    System.Linq.Expressions.Expression.Constant("\r\nVitesse de pointe  : ", typeof(string)),
                                    System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[1] {
                                            typeof(int)}, null), new System.Linq.Expressions.Expression[1] {
                                            System.Linq.Expressions.Expression.Constant(0, typeof(int))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[1] {
                                            typeof(object)}, null), new System.Linq.Expressions.Expression[1] {
                                            System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("vitesse_pointe", typeof(string)), typeof(object))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance), null, new Type[0], null))})), typeof(object)));
                return this.RewriteExpressionTree(lambda);
            }

            [DebuggerHidden()]
            public object __Expr6Get()
            {
                return ("Marque : " + this.tableauVoitures[0]["marque"].ToString() + "\r\nModèle : " 
                            + this.tableauVoitures[0]["modele"].ToString() + "\r\nCylindrée : " 
                            + this.tableauVoitures[0]["cylindree"].ToString() + "\r\nPuissance : " 
                            + this.tableauVoitures[0]["puissance"].ToString() + "\r\nVitesse de pointe  : " 
                            + this.tableauVoitures[0]["vitesse_pointe"].ToString());
            }

            public object ValueType___Expr6Get()
            {
                this.GetValueTypeValues();
                return this.__Expr6Get();
            }

            public static new bool Validate(IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount == true) 
                            && (locationReferences.Count < 2)))
                {
                    return false;
                }
                if ((validateLocationCount == true))
                {
                    offset = (locationReferences.Count - 2);
                }
                Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 2;
                if (((Operators.CompareString(locationReferences[(offset + 0)].Name, "listeVoitures", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Operators.CompareString(locationReferences[(offset + 1)].Name, "tableauVoitures", false) != 0) 
                            || (locationReferences[(offset + 1)].Type != typeof(Newtonsoft.Json.Linq.JArray))))
                {
                    return false;
                }
                if ((Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset) == false))
                {
                    return false;
                }
                return true;
            }

            private int locationsOffset;

            private static int expectedLocationsCount;
        }
    }
}
