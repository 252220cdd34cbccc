#pragma warning disable

namespace RaltaZa
{
    /// <summary>
    /// Compiled expressions of RaltaZa's Main (the "Ephéméride" flowchart), by id 0 to 19 in the
    /// order of the tree; ids 4, 9 and 19 are the texts the Main reads from its resources (rv24, the
    /// days of each month with a 0 before January; rv39, the month names laid out the same way;
    /// rv57, the message). Contexts 2 hold the flowchart's seven variables; the cache has two slots:
    /// 0 context 2, 1 context 2 read-only.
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
            // n
            if ((expressionId == 0))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr0Get, compiledDataContext.ValueType___Expr0Set, expressionId, this.rootActivity, activityContext);
            }
            // i
            if ((expressionId == 1))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr1Get, compiledDataContext.ValueType___Expr1Set, expressionId, this.rootActivity, activityContext);
            }
            // cumul
            if ((expressionId == 2))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr2Get, compiledDataContext.ValueType___Expr2Set, expressionId, this.rootActivity, activityContext);
            }
            // i
            if ((expressionId == 3))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr3Get, compiledDataContext.ValueType___Expr3Set, expressionId, this.rootActivity, activityContext);
            }
            // {0,31,28,31,30,31,30,31,31,30,31,30,31}
            if ((expressionId == 4))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr4Get();
            }
            // nbj_mois
            if ((expressionId == 5))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<int[]>(compiledDataContext.ValueType___Expr5Get, compiledDataContext.ValueType___Expr5Set, expressionId, this.rootActivity, activityContext);
            }
            // annee
            if ((expressionId == 6))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr6Get, compiledDataContext.ValueType___Expr6Set, expressionId, this.rootActivity, activityContext);
            }
            // annee mod 4 = 0
            if ((expressionId == 7))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr7Get();
            }
            // nbj_mois(2)
            if ((expressionId == 8))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr8Get, compiledDataContext.ValueType___Expr8Set, expressionId, this.rootActivity, activityContext);
            }
            // {"", "janvier", "février", "mars", "avril", "mai", "juin", "juillet", "août", "septembre", "octobre", "novembre", "décembre"}
            if ((expressionId == 9))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr9Get();
            }
            // lib_mois
            if ((expressionId == 10))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<string[]>(compiledDataContext.ValueType___Expr10Get, compiledDataContext.ValueType___Expr10Set, expressionId, this.rootActivity, activityContext);
            }
            // n
            if ((expressionId == 11))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr11Get, compiledDataContext.ValueType___Expr11Set, expressionId, this.rootActivity, activityContext);
            }
            // cumul < n
            if ((expressionId == 12))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr12Get();
            }
            // cumul +nbj_mois(i)
            if ((expressionId == 13))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr13Get();
            }
            // cumul
            if ((expressionId == 14))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr14Get, compiledDataContext.ValueType___Expr14Set, expressionId, this.rootActivity, activityContext);
            }
            // i + 1
            if ((expressionId == 15))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr15Get();
            }
            // i
            if ((expressionId == 16))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr16Get, compiledDataContext.ValueType___Expr16Set, expressionId, this.rootActivity, activityContext);
            }
            // n - (cumul - nbj_mois(i - 1))
            if ((expressionId == 17))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr17Get();
            }
            // jour
            if ((expressionId == 18))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[0], null))
                {
                    dataContextCache[0] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Main_Expressions_TypedDataContext2 compiledDataContext = ((Main_Expressions_TypedDataContext2)(dataContextCache[0]));
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr18Get, compiledDataContext.ValueType___Expr18Set, expressionId, this.rootActivity, activityContext);
            }
            // "Le jour n° " + n.ToString + " de l'année " + annee.ToString + " est le " + jour.ToString + " " + lib_mois(i - 1)
            if ((expressionId == 19))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, this.rootActivity, this.forImplementation, 2);
                if (object.ReferenceEquals(dataContextCache[1], null))
                {
                    dataContextCache[1] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                return ((Main_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[1])).ValueType___Expr19Get();
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, System.Collections.Generic.IList<System.Activities.Location> locations)
        {
            // n
            if ((expressionId == 0))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr0Get, compiledDataContext.ValueType___Expr0Set);
            }
            // i
            if ((expressionId == 1))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr1Get, compiledDataContext.ValueType___Expr1Set);
            }
            // cumul
            if ((expressionId == 2))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr2Get, compiledDataContext.ValueType___Expr2Set);
            }
            // i
            if ((expressionId == 3))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr3Get, compiledDataContext.ValueType___Expr3Set);
            }
            // {0,31,28,31,30,31,30,31,31,30,31,30,31}
            if ((expressionId == 4))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr4Get();
            }
            // nbj_mois
            if ((expressionId == 5))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<int[]>(compiledDataContext.ValueType___Expr5Get, compiledDataContext.ValueType___Expr5Set);
            }
            // annee
            if ((expressionId == 6))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr6Get, compiledDataContext.ValueType___Expr6Set);
            }
            // annee mod 4 = 0
            if ((expressionId == 7))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr7Get();
            }
            // nbj_mois(2)
            if ((expressionId == 8))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr8Get, compiledDataContext.ValueType___Expr8Set);
            }
            // {"", "janvier", "février", "mars", "avril", "mai", "juin", "juillet", "août", "septembre", "octobre", "novembre", "décembre"}
            if ((expressionId == 9))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr9Get();
            }
            // lib_mois
            if ((expressionId == 10))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<string[]>(compiledDataContext.ValueType___Expr10Get, compiledDataContext.ValueType___Expr10Set);
            }
            // n
            if ((expressionId == 11))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr11Get, compiledDataContext.ValueType___Expr11Set);
            }
            // cumul < n
            if ((expressionId == 12))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr12Get();
            }
            // cumul +nbj_mois(i)
            if ((expressionId == 13))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr13Get();
            }
            // cumul
            if ((expressionId == 14))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr14Get, compiledDataContext.ValueType___Expr14Set);
            }
            // i + 1
            if ((expressionId == 15))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr15Get();
            }
            // i
            if ((expressionId == 16))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr16Get, compiledDataContext.ValueType___Expr16Set);
            }
            // n - (cumul - nbj_mois(i - 1))
            if ((expressionId == 17))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr17Get();
            }
            // jour
            if ((expressionId == 18))
            {
                Main_Expressions_TypedDataContext2 compiledDataContext = new Main_Expressions_TypedDataContext2(locations, true);
                return compiledDataContext.GetLocation<int>(compiledDataContext.ValueType___Expr18Get, compiledDataContext.ValueType___Expr18Set);
            }
            // "Le jour n° " + n.ToString + " de l'année " + annee.ToString + " est le " + jour.ToString + " " + lib_mois(i - 1)
            if ((expressionId == 19))
            {
                Main_Expressions_TypedDataContext2_ForReadOnly compiledDataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return compiledDataContext.ValueType___Expr19Get();
            }
            return null;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public bool CanExecuteExpression(System.Type type, string expressionText, bool isReference, System.Collections.Generic.IList<System.Activities.LocationReference> locations, ref int expressionId)
        {
            if (((isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "n", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 0;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "i", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 1;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "cumul", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 2;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "i", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 3;
                return true;
            }
            if (((!isReference && ((type == typeof(int[])) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "{0,31,28,31,30,31,30,31,31,30,31,30,31}", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 4;
                return true;
            }
            if (((isReference && ((type == typeof(int[])) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "nbj_mois", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 5;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "annee", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 6;
                return true;
            }
            if (((!isReference && ((type == typeof(bool)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "annee mod 4 = 0", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 7;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "nbj_mois(2)", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 8;
                return true;
            }
            if (((!isReference && ((type == typeof(string[])) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "{\"\", \"janvier\", \"février\", \"mars\", \"avril\", \"mai\", \"juin\", \"juillet\", \"août\", \"septembre\", \"octobre\", \"novembre\", \"décembre\"}", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 9;
                return true;
            }
            if (((isReference && ((type == typeof(string[])) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "lib_mois", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 10;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "n", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 11;
                return true;
            }
            if (((!isReference && ((type == typeof(bool)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "cumul < n", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 12;
                return true;
            }
            if (((!isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "cumul +nbj_mois(i)", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 13;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "cumul", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 14;
                return true;
            }
            if (((!isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "i + 1", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 15;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "i", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 16;
                return true;
            }
            if (((!isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "n - (cumul - nbj_mois(i - 1))", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 17;
                return true;
            }
            if (((isReference && ((type == typeof(int)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "jour", false) == 0) && Main_Expressions_TypedDataContext2.Validate(locations, true, 0))))))
            {
                expressionId = 18;
                return true;
            }
            if (((!isReference && ((type == typeof(object)) && ((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(expressionText, "\"Le jour n° \" + n.ToString + \" de l'année \" + annee.ToString + \" est le \" + jour.ToString + \" \" + lib_mois(i - 1)", false) == 0) && Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))))
            {
                expressionId = 19;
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
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr1GetTree();
            }
            if ((expressionId == 2))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr2GetTree();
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
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree();
            }
            if ((expressionId == 8))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr8GetTree();
            }
            if ((expressionId == 9))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr9GetTree();
            }
            if ((expressionId == 10))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr10GetTree();
            }
            if ((expressionId == 11))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr11GetTree();
            }
            if ((expressionId == 12))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr12GetTree();
            }
            if ((expressionId == 13))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr13GetTree();
            }
            if ((expressionId == 14))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr14GetTree();
            }
            if ((expressionId == 15))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr15GetTree();
            }
            if ((expressionId == 16))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr16GetTree();
            }
            if ((expressionId == 17))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr17GetTree();
            }
            if ((expressionId == 18))
            {
                return new Main_Expressions_TypedDataContext2(locationReferences).__Expr18GetTree();
            }
            if ((expressionId == 19))
            {
                return new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr19GetTree();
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

            protected int n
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

            protected int i
            {
                get
                {
                    return ((int)(base.GetVariableValue((1 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((1 + this.locationsOffset), value);
                }
            }

            protected int cumul
            {
                get
                {
                    return ((int)(base.GetVariableValue((2 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((2 + this.locationsOffset), value);
                }
            }

            protected int jour
            {
                get
                {
                    return ((int)(base.GetVariableValue((3 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((3 + this.locationsOffset), value);
                }
            }

            protected int annee
            {
                get
                {
                    return ((int)(base.GetVariableValue((4 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((4 + this.locationsOffset), value);
                }
            }

            protected int[] nbj_mois
            {
                get
                {
                    return ((int[])(base.GetVariableValue((5 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((5 + this.locationsOffset), value);
                }
            }

            protected string[] lib_mois
            {
                get
                {
                    return ((string[])(base.GetVariableValue((6 + this.locationsOffset))));
                }
                set
                {
                    base.SetVariableValue((6 + this.locationsOffset), value);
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
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.n;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr0Get()
            {
                return this.n;
            }

            public int ValueType___Expr0Get()
            {
                this.GetValueTypeValues();
                return this.__Expr0Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr0Set(int value)
            {
                this.n = value;
            }

            public void ValueType___Expr0Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr0Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr1GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.i;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr1Get()
            {
                return this.i;
            }

            public int ValueType___Expr1Get()
            {
                this.GetValueTypeValues();
                return this.__Expr1Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr1Set(int value)
            {
                this.i = value;
            }

            public void ValueType___Expr1Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr1Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr2GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.cumul;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr2Get()
            {
                return this.cumul;
            }

            public int ValueType___Expr2Get()
            {
                this.GetValueTypeValues();
                return this.__Expr2Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr2Set(int value)
            {
                this.cumul = value;
            }

            public void ValueType___Expr2Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr2Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr3GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.i;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr3Get()
            {
                return this.i;
            }

            public int ValueType___Expr3Get()
            {
                this.GetValueTypeValues();
                return this.__Expr3Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr3Set(int value)
            {
                this.i = value;
            }

            public void ValueType___Expr3Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr3Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr5GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int[]>> exp = () => this.nbj_mois;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int[] __Expr5Get()
            {
                return this.nbj_mois;
            }

            public int[] ValueType___Expr5Get()
            {
                this.GetValueTypeValues();
                return this.__Expr5Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr5Set(int[] value)
            {
                this.nbj_mois = value;
            }

            public void ValueType___Expr5Set(int[] value)
            {
                this.GetValueTypeValues();
                this.__Expr5Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr6GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.annee;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr6Get()
            {
                return this.annee;
            }

            public int ValueType___Expr6Get()
            {
                this.GetValueTypeValues();
                return this.__Expr6Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr6Set(int value)
            {
                this.annee = value;
            }

            public void ValueType___Expr6Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr6Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr8GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.nbj_mois[2];
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr8Get()
            {
                return this.nbj_mois[2];
            }

            public int ValueType___Expr8Get()
            {
                this.GetValueTypeValues();
                return this.__Expr8Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr8Set(int value)
            {
                this.nbj_mois[2] = value;
            }

            public void ValueType___Expr8Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr8Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr10GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string[]>> exp = () => this.lib_mois;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string[] __Expr10Get()
            {
                return this.lib_mois;
            }

            public string[] ValueType___Expr10Get()
            {
                this.GetValueTypeValues();
                return this.__Expr10Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr10Set(string[] value)
            {
                this.lib_mois = value;
            }

            public void ValueType___Expr10Set(string[] value)
            {
                this.GetValueTypeValues();
                this.__Expr10Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr11GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.n;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr11Get()
            {
                return this.n;
            }

            public int ValueType___Expr11Get()
            {
                this.GetValueTypeValues();
                return this.__Expr11Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr11Set(int value)
            {
                this.n = value;
            }

            public void ValueType___Expr11Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr11Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr14GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.cumul;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr14Get()
            {
                return this.cumul;
            }

            public int ValueType___Expr14Get()
            {
                this.GetValueTypeValues();
                return this.__Expr14Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr14Set(int value)
            {
                this.cumul = value;
            }

            public void ValueType___Expr14Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr14Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr16GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.i;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr16Get()
            {
                return this.i;
            }

            public int ValueType___Expr16Get()
            {
                this.GetValueTypeValues();
                return this.__Expr16Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr16Set(int value)
            {
                this.i = value;
            }

            public void ValueType___Expr16Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr16Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr18GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => this.jour;
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr18Get()
            {
                return this.jour;
            }

            public int ValueType___Expr18Get()
            {
                this.GetValueTypeValues();
                return this.__Expr18Get();
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public void __Expr18Set(int value)
            {
                this.jour = value;
            }

            public void ValueType___Expr18Set(int value)
            {
                this.GetValueTypeValues();
                this.__Expr18Set(value);
                this.SetValueTypeValues();
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 7))))
                {
                    return false;
                }
                else
                {
                    if (validateLocationCount)
                    {
                        offset = (locationReferences.Count - 7);
                    }
                }
                expectedLocationsCount = 7;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "n", false) != 0)
                            || (locationReferences[(offset + 0)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "i", false) != 0)
                            || (locationReferences[(offset + 1)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "cumul", false) != 0)
                            || (locationReferences[(offset + 2)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 3)].Name, "jour", false) != 0)
                            || (locationReferences[(offset + 3)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "annee", false) != 0)
                            || (locationReferences[(offset + 4)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 5)].Name, "nbj_mois", false) != 0)
                            || (locationReferences[(offset + 5)].Type != typeof(int[]))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 6)].Name, "lib_mois", false) != 0)
                            || (locationReferences[(offset + 6)].Type != typeof(string[]))))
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

            protected int n
            {
                get
                {
                    return ((int)(base.GetVariableValue((0 + this.locationsOffset))));
                }
            }

            protected int i
            {
                get
                {
                    return ((int)(base.GetVariableValue((1 + this.locationsOffset))));
                }
            }

            protected int cumul
            {
                get
                {
                    return ((int)(base.GetVariableValue((2 + this.locationsOffset))));
                }
            }

            protected int jour
            {
                get
                {
                    return ((int)(base.GetVariableValue((3 + this.locationsOffset))));
                }
            }

            protected int annee
            {
                get
                {
                    return ((int)(base.GetVariableValue((4 + this.locationsOffset))));
                }
            }

            protected int[] nbj_mois
            {
                get
                {
                    return ((int[])(base.GetVariableValue((5 + this.locationsOffset))));
                }
            }

            protected string[] lib_mois
            {
                get
                {
                    return ((string[])(base.GetVariableValue((6 + this.locationsOffset))));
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
                System.Linq.Expressions.Expression<System.Func<int[]>> exp = () => new int[] { 0, 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31 };
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int[] __Expr4Get()
            {
                return new int[] { 0, 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31 };
            }

            public int[] ValueType___Expr4Get()
            {
                this.GetValueTypeValues();
                return this.__Expr4Get();
            }

            internal System.Linq.Expressions.Expression __Expr7GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<bool>> exp = () => ((this.annee % 4) == 0);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public bool __Expr7Get()
            {
                return ((this.annee % 4) == 0);
            }

            public bool ValueType___Expr7Get()
            {
                this.GetValueTypeValues();
                return this.__Expr7Get();
            }

            internal System.Linq.Expressions.Expression __Expr9GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string[]>> exp = () => new string[] { "", "janvier", "février", "mars", "avril", "mai", "juin", "juillet", "août", "septembre", "octobre", "novembre", "décembre" };
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public string[] __Expr9Get()
            {
                return new string[] { "", "janvier", "février", "mars", "avril", "mai", "juin", "juillet", "août", "septembre", "octobre", "novembre", "décembre" };
            }

            public string[] ValueType___Expr9Get()
            {
                this.GetValueTypeValues();
                return this.__Expr9Get();
            }

            internal System.Linq.Expressions.Expression __Expr12GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<bool>> exp = () => (this.cumul < this.n);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public bool __Expr12Get()
            {
                return (this.cumul < this.n);
            }

            public bool ValueType___Expr12Get()
            {
                this.GetValueTypeValues();
                return this.__Expr12Get();
            }

            internal System.Linq.Expressions.Expression __Expr13GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => (this.cumul + this.nbj_mois[this.i]);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr13Get()
            {
                return (this.cumul + this.nbj_mois[this.i]);
            }

            public int ValueType___Expr13Get()
            {
                this.GetValueTypeValues();
                return this.__Expr13Get();
            }

            internal System.Linq.Expressions.Expression __Expr15GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => (this.i + 1);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr15Get()
            {
                return (this.i + 1);
            }

            public int ValueType___Expr15Get()
            {
                this.GetValueTypeValues();
                return this.__Expr15Get();
            }

            internal System.Linq.Expressions.Expression __Expr17GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> exp = () => (this.n - (this.cumul - this.nbj_mois[(this.i - 1)]));
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public int __Expr17Get()
            {
                return (this.n - (this.cumul - this.nbj_mois[(this.i - 1)]));
            }

            public int ValueType___Expr17Get()
            {
                this.GetValueTypeValues();
                return this.__Expr17Get();
            }

            internal System.Linq.Expressions.Expression __Expr19GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> exp = () => ("Le jour n° " + this.n.ToString() + " de l'année " + this.annee.ToString() + " est le " + this.jour.ToString() + " " + this.lib_mois[(this.i - 1)]);
                return base.RewriteExpressionTree(exp);
            }

            [System.Diagnostics.DebuggerHiddenAttribute()]
            public object __Expr19Get()
            {
                return ("Le jour n° " + this.n.ToString() + " de l'année " + this.annee.ToString() + " est le " + this.jour.ToString() + " " + this.lib_mois[(this.i - 1)]);
            }

            public object ValueType___Expr19Get()
            {
                this.GetValueTypeValues();
                return this.__Expr19Get();
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if (((validateLocationCount && (locationReferences.Count < 7))))
                {
                    return false;
                }
                else
                {
                    if (validateLocationCount)
                    {
                        offset = (locationReferences.Count - 7);
                    }
                }
                expectedLocationsCount = 7;
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 0)].Name, "n", false) != 0)
                            || (locationReferences[(offset + 0)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 1)].Name, "i", false) != 0)
                            || (locationReferences[(offset + 1)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 2)].Name, "cumul", false) != 0)
                            || (locationReferences[(offset + 2)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 3)].Name, "jour", false) != 0)
                            || (locationReferences[(offset + 3)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 4)].Name, "annee", false) != 0)
                            || (locationReferences[(offset + 4)].Type != typeof(int))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 5)].Name, "nbj_mois", false) != 0)
                            || (locationReferences[(offset + 5)].Type != typeof(int[]))))
                {
                    return false;
                }
                if (((Microsoft.VisualBasic.CompilerServices.Operators.CompareString(locationReferences[(offset + 6)].Name, "lib_mois", false) != 0)
                            || (locationReferences[(offset + 6)].Type != typeof(string[]))))
                {
                    return false;
                }
                return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
    }
}
#pragma warning restore
