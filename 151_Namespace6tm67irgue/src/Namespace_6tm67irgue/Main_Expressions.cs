using System;

namespace DraleRel
{
    public class Main_Expressions : System.Activities.XamlIntegration.ICompiledExpressionRoot
    {
        private System.Activities.Activity rootActivity;

        private object dataContextActivities;

        private bool forImplementation;

        public Main_Expressions(System.Activities.Activity rootActivity)
        {
            this.forImplementation = true;
            if ((object)rootActivity == null)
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
            if ((dataContextActivities == null))
            {
                dataContextActivities = Main_Expressions.Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation);
            }
            if ((expressionId == 0))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache[0] == null))
                {
                    compiledDataContextCache[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)compiledDataContextCache[0]).ValueType___Expr0Get();
            }
            if ((expressionId == 1))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache0 = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache0[1] == null))
                {
                    compiledDataContextCache0[1] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 typedDataContextCache = ((Main_Expressions_TypedDataContext2)compiledDataContextCache0[1]);
                return typedDataContextCache.GetLocation(typedDataContextCache.ValueType___Expr1Get, typedDataContextCache.ValueType___Expr1Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 2))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache1 = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache1[0] == null))
                {
                    compiledDataContextCache1[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)compiledDataContextCache1[0]).ValueType___Expr2Get();
            }
            if ((expressionId == 3))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache2 = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache2[1] == null))
                {
                    compiledDataContextCache2[1] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 typedDataContextCache0 = ((Main_Expressions_TypedDataContext2)compiledDataContextCache2[1]);
                return typedDataContextCache0.GetLocation(typedDataContextCache0.ValueType___Expr3Get, typedDataContextCache0.ValueType___Expr3Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 4))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache3 = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache3[0] == null))
                {
                    compiledDataContextCache3[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)compiledDataContextCache3[0]).ValueType___Expr4Get();
            }
            if ((expressionId == 5))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache4 = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache4[1] == null))
                {
                    compiledDataContextCache4[1] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 typedDataContextCache1 = ((Main_Expressions_TypedDataContext2)compiledDataContextCache4[1]);
                return typedDataContextCache1.GetLocation(typedDataContextCache1.ValueType___Expr5Get, typedDataContextCache1.ValueType___Expr5Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 6))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache5 = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache5[1] == null))
                {
                    compiledDataContextCache5[1] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 typedDataContextCache2 = ((Main_Expressions_TypedDataContext2)compiledDataContextCache5[1]);
                return typedDataContextCache2.GetLocation(typedDataContextCache2.ValueType___Expr6Get, typedDataContextCache2.ValueType___Expr6Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 7))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache6 = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache6[2] == null))
                {
                    compiledDataContextCache6[2] = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext3_ForReadOnly)compiledDataContextCache6[2]).ValueType___Expr7Get();
            }
            if ((expressionId == 8))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache7 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache7[3] == null))
                {
                    compiledDataContextCache7[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache7[3]).ValueType___Expr8Get();
            }
            if ((expressionId == 9))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache8 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache8[3] == null))
                {
                    compiledDataContextCache8[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache8[3]).ValueType___Expr9Get();
            }
            if ((expressionId == 10))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache9 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache9[3] == null))
                {
                    compiledDataContextCache9[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache9[3]).ValueType___Expr10Get();
            }
            if ((expressionId == 11))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache10 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache10[3] == null))
                {
                    compiledDataContextCache10[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache10[3]).ValueType___Expr11Get();
            }
            if ((expressionId == 12))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache11 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache11[3] == null))
                {
                    compiledDataContextCache11[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache11[3]).ValueType___Expr12Get();
            }
            if ((expressionId == 13))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache12 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache12[3] == null))
                {
                    compiledDataContextCache12[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache12[3]).ValueType___Expr13Get();
            }
            if ((expressionId == 14))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache13 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache13[3] == null))
                {
                    compiledDataContextCache13[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache13[3]).ValueType___Expr14Get();
            }
            if ((expressionId == 15))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache14 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache14[3] == null))
                {
                    compiledDataContextCache14[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache14[3]).ValueType___Expr15Get();
            }
            if ((expressionId == 16))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache15 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache15[3] == null))
                {
                    compiledDataContextCache15[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache15[3]).ValueType___Expr16Get();
            }
            if ((expressionId == 17))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache16 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache16[3] == null))
                {
                    compiledDataContextCache16[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache16[3]).ValueType___Expr17Get();
            }
            if ((expressionId == 18))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache17 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache17[3] == null))
                {
                    compiledDataContextCache17[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache17[3]).ValueType___Expr18Get();
            }
            if ((expressionId == 19))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache18 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache18[3] == null))
                {
                    compiledDataContextCache18[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache18[3]).ValueType___Expr19Get();
            }
            if ((expressionId == 20))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache19 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache19[3] == null))
                {
                    compiledDataContextCache19[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache19[3]).ValueType___Expr20Get();
            }
            if ((expressionId == 21))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache20 = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache20[4] == null))
                {
                    compiledDataContextCache20[4] = new Main_Expressions_TypedDataContext4(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext4 typedDataContextCache3 = ((Main_Expressions_TypedDataContext4)compiledDataContextCache20[4]);
                return typedDataContextCache3.GetLocation(typedDataContextCache3.ValueType___Expr21Get, typedDataContextCache3.ValueType___Expr21Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 22))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache21 = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache21[3] == null))
                {
                    compiledDataContextCache21[3] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext4_ForReadOnly)compiledDataContextCache21[3]).ValueType___Expr22Get();
            }
            if ((expressionId == 23))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache22 = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache22[4] == null))
                {
                    compiledDataContextCache22[4] = new Main_Expressions_TypedDataContext4(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext4 typedDataContextCache4 = ((Main_Expressions_TypedDataContext4)compiledDataContextCache22[4]);
                return typedDataContextCache4.GetLocation(typedDataContextCache4.ValueType___Expr23Get, typedDataContextCache4.ValueType___Expr23Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 24))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] compiledDataContextCache23 = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5);
                if ((compiledDataContextCache23[0] == null))
                {
                    compiledDataContextCache23[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)compiledDataContextCache23[0]).ValueType___Expr24Get();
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
                Main_Expressions_TypedDataContext2_ForReadOnly typedDataContextCache = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContextCache.ValueType___Expr0Get();
            }
            if ((expressionId == 1))
            {
                Main_Expressions_TypedDataContext2 typedDataContextCache0 = new Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContextCache0.GetLocation(typedDataContextCache0.ValueType___Expr1Get, typedDataContextCache0.ValueType___Expr1Set);
            }
            if ((expressionId == 2))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly typedDataContextCache1 = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContextCache1.ValueType___Expr2Get();
            }
            if ((expressionId == 3))
            {
                Main_Expressions_TypedDataContext2 typedDataContextCache2 = new Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContextCache2.GetLocation(typedDataContextCache2.ValueType___Expr3Get, typedDataContextCache2.ValueType___Expr3Set);
            }
            if ((expressionId == 4))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly typedDataContextCache3 = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContextCache3.ValueType___Expr4Get();
            }
            if ((expressionId == 5))
            {
                Main_Expressions_TypedDataContext2 typedDataContextCache4 = new Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContextCache4.GetLocation(typedDataContextCache4.ValueType___Expr5Get, typedDataContextCache4.ValueType___Expr5Set);
            }
            if ((expressionId == 6))
            {
                Main_Expressions_TypedDataContext2 typedDataContextCache5 = new Main_Expressions_TypedDataContext2(locations, true);
                return typedDataContextCache5.GetLocation(typedDataContextCache5.ValueType___Expr6Get, typedDataContextCache5.ValueType___Expr6Set);
            }
            if ((expressionId == 7))
            {
                Main_Expressions_TypedDataContext3_ForReadOnly typedDataContextCache6 = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true);
                return typedDataContextCache6.ValueType___Expr7Get();
            }
            if ((expressionId == 8))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache7 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache7.ValueType___Expr8Get();
            }
            if ((expressionId == 9))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache8 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache8.ValueType___Expr9Get();
            }
            if ((expressionId == 10))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache9 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache9.ValueType___Expr10Get();
            }
            if ((expressionId == 11))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache10 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache10.ValueType___Expr11Get();
            }
            if ((expressionId == 12))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache11 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache11.ValueType___Expr12Get();
            }
            if ((expressionId == 13))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache12 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache12.ValueType___Expr13Get();
            }
            if ((expressionId == 14))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache13 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache13.ValueType___Expr14Get();
            }
            if ((expressionId == 15))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache14 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache14.ValueType___Expr15Get();
            }
            if ((expressionId == 16))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache15 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache15.ValueType___Expr16Get();
            }
            if ((expressionId == 17))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache16 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache16.ValueType___Expr17Get();
            }
            if ((expressionId == 18))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache17 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache17.ValueType___Expr18Get();
            }
            if ((expressionId == 19))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache18 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache18.ValueType___Expr19Get();
            }
            if ((expressionId == 20))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache19 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache19.ValueType___Expr20Get();
            }
            if ((expressionId == 21))
            {
                Main_Expressions_TypedDataContext4 typedDataContextCache20 = new Main_Expressions_TypedDataContext4(locations, true);
                return typedDataContextCache20.GetLocation(typedDataContextCache20.ValueType___Expr21Get, typedDataContextCache20.ValueType___Expr21Set);
            }
            if ((expressionId == 22))
            {
                Main_Expressions_TypedDataContext4_ForReadOnly typedDataContextCache21 = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContextCache21.ValueType___Expr22Get();
            }
            if ((expressionId == 23))
            {
                Main_Expressions_TypedDataContext4 typedDataContextCache22 = new Main_Expressions_TypedDataContext4(locations, true);
                return typedDataContextCache22.GetLocation(typedDataContextCache22.ValueType___Expr23Get, typedDataContextCache22.ValueType___Expr23Set);
            }
            if ((expressionId == 24))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly typedDataContextCache23 = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContextCache23.ValueType___Expr24Get();
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public bool CanExecuteExpression(System.Type type, string expressionText, bool isReference, System.Collections.Generic.IList<System.Activities.LocationReference> locations, ref int expressionId)
        {
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "Nothing", false) == 0))) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 0;
                return true;
            }
            if (((isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "listeVoitures", false) == 0))) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 1;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "Nothing", false) == 0))) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 2;
                return true;
            }
            if (((isReference && ((type == typeof(Newtonsoft.Json.Linq.JArray)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "tableauVoitures", false) == 0))) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 3;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "listeVoitures", false) == 0))) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 4;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroEnregistrement", false) == 0))) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 5;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroLigne", false) == 0))) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0)))
            {
                expressionId = 6;
                return true;
            }
            if (((!isReference && ((type == typeof(System.Collections.IEnumerable)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "tableauVoitures", false) == 0))) && Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 7;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"A\"&numeroLigne.ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 8;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "tableauVoitures(numeroEnregistrement)(\"marque\").ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 9;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"B\"&numeroLigne.ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 10;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "tableauVoitures(numeroEnregistrement)(\"modele\").ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 11;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"C\"&numeroLigne.ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 12;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "tableauVoitures(numeroEnregistrement)(\"moteur\").ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 13;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"D\"&numeroLigne.ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 14;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "tableauVoitures(numeroEnregistrement)(\"cylindree\").ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 15;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"E\"&numeroLigne.ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 16;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "tableauVoitures(numeroEnregistrement)(\"puissance\").ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 17;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"F\"&numeroLigne.ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 18;
                return true;
            }
            if (((!isReference && ((type == typeof(string)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "tableauVoitures(numeroEnregistrement)(\"vitesse_pointe\").ToString", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 19;
                return true;
            }
            if (((!isReference && ((type == typeof(int)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroEnregistrement + 1", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 20;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroEnregistrement", false) == 0))) && Main_Expressions_TypedDataContext4.Validate(locations, true, 0)))
            {
                expressionId = 21;
                return true;
            }
            if (((!isReference && ((type == typeof(int)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroLigne +1", false) == 0))) && Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 22;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "numeroLigne", false) == 0))) && Main_Expressions_TypedDataContext4.Validate(locations, true, 0)))
            {
                expressionId = 23;
                return true;
            }
            if (((!isReference && ((type == typeof(object)) && (Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"Fin du traitement (listage et export Excel)\"", false) == 0))) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))
            {
                expressionId = 24;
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
            return new System.Collections.Generic.List<string>();
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public System.Linq.Expressions.Expression GetExpressionTreeForExpression(int expressionId, System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences)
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
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr5GetTree();
            }
            if ((expressionId == 6))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr6GetTree();
            }
            if ((expressionId == 7))
            {
                return new Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr7GetTree();
            }
            if ((expressionId == 8))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr8GetTree();
            }
            if ((expressionId == 9))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr9GetTree();
            }
            if ((expressionId == 10))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr10GetTree();
            }
            if ((expressionId == 11))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr11GetTree();
            }
            if ((expressionId == 12))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr12GetTree();
            }
            if ((expressionId == 13))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr13GetTree();
            }
            if ((expressionId == 14))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr14GetTree();
            }
            if ((expressionId == 15))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr15GetTree();
            }
            if ((expressionId == 16))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr16GetTree();
            }
            if ((expressionId == 17))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr17GetTree();
            }
            if ((expressionId == 18))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr18GetTree();
            }
            if ((expressionId == 19))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr19GetTree();
            }
            if ((expressionId == 20))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr20GetTree();
            }
            if ((expressionId == 21))
            {
                return new Main_Expressions_TypedDataContext4(locationReferences).__Expr21GetTree();
            }
            if ((expressionId == 22))
            {
                return new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr22GetTree();
            }
            if ((expressionId == 23))
            {
                return new Main_Expressions_TypedDataContext4(locationReferences).__Expr23GetTree();
            }
            if ((expressionId == 24))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr24GetTree();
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
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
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
                locationsOffset = locationsOffsetValue;
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 0)))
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
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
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
                locationsOffset = locationsOffsetValue;
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 0)))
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
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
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

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(locationsOffset);
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 0)))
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
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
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

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(locationsOffset);
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 0)))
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

            protected int numeroEnregistrement;

            protected int numeroLigne;

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected string listeVoitures
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(GetVariableValue(checked(0 + locationsOffset)));
                }
                set
                {
                    SetVariableValue(checked(0 + locationsOffset), value);
                }
            }

            protected Newtonsoft.Json.Linq.JArray tableauVoitures
            {
                get
                {
                    return ((Newtonsoft.Json.Linq.JArray)(GetVariableValue(checked(1 + locationsOffset))));
                }
                set
                {
                    SetVariableValue(checked(1 + locationsOffset), value);
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr1GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr1GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_listeVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[0], null)));
                return RewriteExpressionTree(__Expr1GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr1Get()
            {
                return listeVoitures;
            }

            public string ValueType___Expr1Get()
            {
                GetValueTypeValues();
                return __Expr1Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr1Set(string value)
            {
                listeVoitures = value;
            }

            public void ValueType___Expr1Set(string value)
            {
                GetValueTypeValues();
                __Expr1Set(value);
                SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr3GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<Newtonsoft.Json.Linq.JArray>> __Expr3GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<Newtonsoft.Json.Linq.JArray>>(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[0], null)));
                return RewriteExpressionTree(__Expr3GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public Newtonsoft.Json.Linq.JArray __Expr3Get()
            {
                return tableauVoitures;
            }

            public Newtonsoft.Json.Linq.JArray ValueType___Expr3Get()
            {
                GetValueTypeValues();
                return __Expr3Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr3Set(Newtonsoft.Json.Linq.JArray value)
            {
                tableauVoitures = value;
            }

            public void ValueType___Expr3Set(Newtonsoft.Json.Linq.JArray value)
            {
                GetValueTypeValues();
                __Expr3Set(value);
                SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr5GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> __Expr5GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<int>>(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))));
                return RewriteExpressionTree(__Expr5GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr5Get()
            {
                return numeroEnregistrement;
            }

            public int ValueType___Expr5Get()
            {
                GetValueTypeValues();
                return __Expr5Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr5Set(int value)
            {
                numeroEnregistrement = value;
            }

            public void ValueType___Expr5Set(int value)
            {
                GetValueTypeValues();
                __Expr5Set(value);
                SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr6GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> __Expr6GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<int>>(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2)), typeof(Main_Expressions_TypedDataContext2).GetField("numeroLigne", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))));
                return RewriteExpressionTree(__Expr6GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr6Get()
            {
                return numeroLigne;
            }

            public int ValueType___Expr6Get()
            {
                GetValueTypeValues();
                return __Expr6Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr6Set(int value)
            {
                numeroLigne = value;
            }

            public void ValueType___Expr6Set(int value)
            {
                GetValueTypeValues();
                __Expr6Set(value);
                SetValueTypeValues();
            }

            protected override void GetValueTypeValues()
            {
                numeroEnregistrement = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(GetVariableValue(checked(2 + locationsOffset)));
                numeroLigne = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(GetVariableValue(checked(3 + locationsOffset)));
                base.GetValueTypeValues();
            }

            protected override void SetValueTypeValues()
            {
                SetVariableValue(checked(2 + locationsOffset), numeroEnregistrement);
                SetVariableValue(checked(3 + locationsOffset), numeroLigne);
                base.SetValueTypeValues();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 4)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = checked(locationReferences.Count - 4);
                }
                expectedLocationsCount = 4;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "listeVoitures", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "tableauVoitures", false) != 0) 
                            || (locationReferences[(offset + 1)].Type != typeof(Newtonsoft.Json.Linq.JArray))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "numeroEnregistrement", false) != 0) 
                            || (locationReferences[(offset + 2)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 3)].Name, "numeroLigne", false) != 0) 
                            || (locationReferences[(offset + 3)].Type != typeof(int))))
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

            protected int numeroEnregistrement;

            protected int numeroLigne;

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected string listeVoitures
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(GetVariableValue(checked(0 + locationsOffset)));
                }
            }

            protected Newtonsoft.Json.Linq.JArray tableauVoitures
            {
                get
                {
                    return ((Newtonsoft.Json.Linq.JArray)(GetVariableValue(checked(1 + locationsOffset))));
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr0GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr0GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Constant(null, typeof(string)));
                return RewriteExpressionTree(__Expr0GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr0Get()
            {
                return null;
            }

            public string ValueType___Expr0Get()
            {
                GetValueTypeValues();
                return __Expr0Get();
            }

            internal System.Linq.Expressions.Expression __Expr2GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr2GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Constant(null, typeof(string)));
                return RewriteExpressionTree(__Expr2GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr2Get()
            {
                return null;
            }

            public string ValueType___Expr2Get()
            {
                GetValueTypeValues();
                return __Expr2Get();
            }

            internal System.Linq.Expressions.Expression __Expr4GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr4GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext2_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_listeVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[0], null)));
                return RewriteExpressionTree(__Expr4GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr4Get()
            {
                return listeVoitures;
            }

            public string ValueType___Expr4Get()
            {
                GetValueTypeValues();
                return __Expr4Get();
            }

            internal System.Linq.Expressions.Expression __Expr24GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> __Expr24GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<object>>(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Fin du traitement (listage et export Excel)", typeof(string)), typeof(object)));
                return RewriteExpressionTree(__Expr24GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr24Get()
            {
                return "Fin du traitement (listage et export Excel)";
            }

            public object ValueType___Expr24Get()
            {
                GetValueTypeValues();
                return __Expr24Get();
            }

            protected override void GetValueTypeValues()
            {
                numeroEnregistrement = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(GetVariableValue(checked(2 + locationsOffset)));
                numeroLigne = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(GetVariableValue(checked(3 + locationsOffset)));
                base.GetValueTypeValues();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 4)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = checked(locationReferences.Count - 4);
                }
                expectedLocationsCount = 4;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "listeVoitures", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(string))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "tableauVoitures", false) != 0) 
                            || (locationReferences[(offset + 1)].Type != typeof(Newtonsoft.Json.Linq.JArray))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "numeroEnregistrement", false) != 0) 
                            || (locationReferences[(offset + 2)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 3)].Name, "numeroLigne", false) != 0) 
                            || (locationReferences[(offset + 3)].Type != typeof(int))))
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
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected UiPath.Excel.WorkbookApplication ExcelWorkbookScope
            {
                get
                {
                    return ((UiPath.Excel.WorkbookApplication)(GetVariableValue(checked(4 + locationsOffset))));
                }
                set
                {
                    SetVariableValue(checked(4 + locationsOffset), value);
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(locationsOffset);
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 5)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = checked(locationReferences.Count - 5);
                }
                expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "ExcelWorkbookScope", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(UiPath.Excel.WorkbookApplication))))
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
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext3_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected UiPath.Excel.WorkbookApplication ExcelWorkbookScope
            {
                get
                {
                    return ((UiPath.Excel.WorkbookApplication)(GetVariableValue(checked(4 + locationsOffset))));
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr7GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Collections.IEnumerable>> __Expr7GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<System.Collections.IEnumerable>>(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext3_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[0], null)), typeof(System.Collections.IEnumerable)));
                return RewriteExpressionTree(__Expr7GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public System.Collections.IEnumerable __Expr7Get()
            {
                return tableauVoitures;
            }

            public System.Collections.IEnumerable ValueType___Expr7Get()
            {
                GetValueTypeValues();
                return __Expr7Get();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 5)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = checked(locationReferences.Count - 5);
                }
                expectedLocationsCount = 5;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "ExcelWorkbookScope", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(UiPath.Excel.WorkbookApplication))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext4 : Main_Expressions_TypedDataContext3
        {
            private int locationsOffset;

            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext4(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext4(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext4(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected object item
            {
                get
                {
                    return GetVariableValue(checked(5 + locationsOffset));
                }
                set
                {
                    SetVariableValue(checked(5 + locationsOffset), value);
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr21GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> __Expr21GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<int>>(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4)), typeof(Main_Expressions_TypedDataContext2).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))));
                return RewriteExpressionTree(__Expr21GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr21Get()
            {
                return numeroEnregistrement;
            }

            public int ValueType___Expr21Get()
            {
                GetValueTypeValues();
                return __Expr21Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr21Set(int value)
            {
                numeroEnregistrement = value;
            }

            public void ValueType___Expr21Set(int value)
            {
                GetValueTypeValues();
                __Expr21Set(value);
                SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr23GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> __Expr23GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<int>>(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4)), typeof(Main_Expressions_TypedDataContext2).GetField("numeroLigne", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))));
                return RewriteExpressionTree(__Expr23GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr23Get()
            {
                return numeroLigne;
            }

            public int ValueType___Expr23Get()
            {
                GetValueTypeValues();
                return __Expr23Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr23Set(int value)
            {
                numeroLigne = value;
            }

            public void ValueType___Expr23Set(int value)
            {
                GetValueTypeValues();
                __Expr23Set(value);
                SetValueTypeValues();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 6)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = checked(locationReferences.Count - 6);
                }
                expectedLocationsCount = 6;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 5)].Name, "item", false) != 0) 
                            || (locationReferences[(offset + 5)].Type != typeof(object))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext3.Validate(locationReferences, false, offset);
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Main_Expressions_TypedDataContext4_ForReadOnly : Main_Expressions_TypedDataContext3_ForReadOnly
        {
            private int locationsOffset;

            private static int expectedLocationsCount;

            public Main_Expressions_TypedDataContext4_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) : 
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext4_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) : 
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    SetLocationsOffset(checked(locations.Count - expectedLocationsCount));
                }
            }

            public Main_Expressions_TypedDataContext4_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) : 
                    base(locationReferences)
            {
            }

            protected object item
            {
                get
                {
                    return GetVariableValue(checked(5 + locationsOffset));
                }
            }

            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr8GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr8GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static)), null, new System.Type[] {
                            typeof(string), 
                            typeof(string)}, null), System.Linq.Expressions.Expression.Constant("A", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroLigne", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))), typeof(int).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0])));
                return RewriteExpressionTree(__Expr8GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr8Get()
            {
                return "A" + numeroLigne.ToString();
            }

            public string ValueType___Expr8Get()
            {
                GetValueTypeValues();
                return __Expr8Get();
            }

            internal System.Linq.Expressions.Expression __Expr9GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr9GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(int)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(object)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("marque", typeof(string)), typeof(object))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]));
                return RewriteExpressionTree(__Expr9GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr9Get()
            {
                return tableauVoitures[numeroEnregistrement][((object)("marque"))].ToString();
            }

            public string ValueType___Expr9Get()
            {
                GetValueTypeValues();
                return __Expr9Get();
            }

            internal System.Linq.Expressions.Expression __Expr10GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr10GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static)), null, new System.Type[] {
                            typeof(string), 
                            typeof(string)}, null), System.Linq.Expressions.Expression.Constant("B", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroLigne", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))), typeof(int).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0])));
                return RewriteExpressionTree(__Expr10GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr10Get()
            {
                return "B" + numeroLigne.ToString();
            }

            public string ValueType___Expr10Get()
            {
                GetValueTypeValues();
                return __Expr10Get();
            }

            internal System.Linq.Expressions.Expression __Expr11GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr11GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(int)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(object)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("modele", typeof(string)), typeof(object))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]));
                return RewriteExpressionTree(__Expr11GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr11Get()
            {
                return tableauVoitures[numeroEnregistrement][((object)("modele"))].ToString();
            }

            public string ValueType___Expr11Get()
            {
                GetValueTypeValues();
                return __Expr11Get();
            }

            internal System.Linq.Expressions.Expression __Expr12GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr12GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static)), null, new System.Type[] {
                            typeof(string), 
                            typeof(string)}, null), System.Linq.Expressions.Expression.Constant("C", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroLigne", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))), typeof(int).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0])));
                return RewriteExpressionTree(__Expr12GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr12Get()
            {
                return "C" + numeroLigne.ToString();
            }

            public string ValueType___Expr12Get()
            {
                GetValueTypeValues();
                return __Expr12Get();
            }

            internal System.Linq.Expressions.Expression __Expr13GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr13GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(int)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(object)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("moteur", typeof(string)), typeof(object))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]));
                return RewriteExpressionTree(__Expr13GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr13Get()
            {
                return tableauVoitures[numeroEnregistrement][((object)("moteur"))].ToString();
            }

            public string ValueType___Expr13Get()
            {
                GetValueTypeValues();
                return __Expr13Get();
            }

            internal System.Linq.Expressions.Expression __Expr14GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr14GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static)), null, new System.Type[] {
                            typeof(string), 
                            typeof(string)}, null), System.Linq.Expressions.Expression.Constant("D", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroLigne", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))), typeof(int).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0])));
                return RewriteExpressionTree(__Expr14GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr14Get()
            {
                return "D" + numeroLigne.ToString();
            }

            public string ValueType___Expr14Get()
            {
                GetValueTypeValues();
                return __Expr14Get();
            }

            internal System.Linq.Expressions.Expression __Expr15GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr15GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(int)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(object)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("cylindree", typeof(string)), typeof(object))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]));
                return RewriteExpressionTree(__Expr15GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr15Get()
            {
                return tableauVoitures[numeroEnregistrement][((object)("cylindree"))].ToString();
            }

            public string ValueType___Expr15Get()
            {
                GetValueTypeValues();
                return __Expr15Get();
            }

            internal System.Linq.Expressions.Expression __Expr16GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr16GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static)), null, new System.Type[] {
                            typeof(string), 
                            typeof(string)}, null), System.Linq.Expressions.Expression.Constant("E", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroLigne", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))), typeof(int).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0])));
                return RewriteExpressionTree(__Expr16GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr16Get()
            {
                return "E" + numeroLigne.ToString();
            }

            public string ValueType___Expr16Get()
            {
                GetValueTypeValues();
                return __Expr16Get();
            }

            internal System.Linq.Expressions.Expression __Expr17GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr17GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(int)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(object)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("puissance", typeof(string)), typeof(object))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]));
                return RewriteExpressionTree(__Expr17GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr17Get()
            {
                return tableauVoitures[numeroEnregistrement][((object)("puissance"))].ToString();
            }

            public string ValueType___Expr17Get()
            {
                GetValueTypeValues();
                return __Expr17Get();
            }

            internal System.Linq.Expressions.Expression __Expr18GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr18GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(null, typeof(string).GetMethod("Concat", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static)), null, new System.Type[] {
                            typeof(string), 
                            typeof(string)}, null), System.Linq.Expressions.Expression.Constant("F", typeof(string)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroLigne", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))), typeof(int).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0])));
                return RewriteExpressionTree(__Expr18GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr18Get()
            {
                return "F" + numeroLigne.ToString();
            }

            public string ValueType___Expr18Get()
            {
                GetValueTypeValues();
                return __Expr18Get();
            }

            internal System.Linq.Expressions.Expression __Expr19GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> __Expr19GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<string>>(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_tableauVoitures", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance), null, new System.Type[0], null)), typeof(Newtonsoft.Json.Linq.JArray).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(int)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("get_Item", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[] {
                                typeof(object)}, null), new System.Linq.Expressions.Expression[] {
                                System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("vitesse_pointe", typeof(string)), typeof(object))}), typeof(Newtonsoft.Json.Linq.JToken).GetMethod("ToString", (System.Reflection.BindingFlags.Public | (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)), null, new System.Type[0], null), new System.Linq.Expressions.Expression[0]));
                return RewriteExpressionTree(__Expr19GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string __Expr19Get()
            {
                return tableauVoitures[numeroEnregistrement][((object)("vitesse_pointe"))].ToString();
            }

            public string ValueType___Expr19Get()
            {
                GetValueTypeValues();
                return __Expr19Get();
            }

            internal System.Linq.Expressions.Expression __Expr20GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> __Expr20GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<int>>(System.Linq.Expressions.Expression.AddChecked(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroEnregistrement", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))), System.Linq.Expressions.Expression.Constant(1, typeof(int))));
                return RewriteExpressionTree(__Expr20GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr20Get()
            {
                return checked(numeroEnregistrement + 1);
            }

            public int ValueType___Expr20Get()
            {
                GetValueTypeValues();
                return __Expr20Get();
            }

            internal System.Linq.Expressions.Expression __Expr22GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> __Expr22GetTreeLambda = System.Linq.Expressions.Expression.Lambda<System.Func<int>>(System.Linq.Expressions.Expression.AddChecked(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(this, typeof(Main_Expressions_TypedDataContext4_ForReadOnly)), typeof(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("numeroLigne", (System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance))), System.Linq.Expressions.Expression.Constant(1, typeof(int))));
                return RewriteExpressionTree(__Expr22GetTreeLambda);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr22Get()
            {
                return checked(numeroLigne + 1);
            }

            public int ValueType___Expr22Get()
            {
                GetValueTypeValues();
                return __Expr22Get();
            }

            public static new bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 6)))
                {
                    return false;
                }
                if (validateLocationCount)
                {
                    offset = checked(locationReferences.Count - 6);
                }
                expectedLocationsCount = 6;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 5)].Name, "item", false) != 0) 
                            || (locationReferences[(offset + 5)].Type != typeof(object))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
    }
}
