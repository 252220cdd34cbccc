using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.XamlIntegration;
using System.CodeDom.Compiler;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Linq.Expressions;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;
namespace Namespace_et2rwqsit0
{
	public class Main_Expressions : ICompiledExpressionRoot
	{
		#region Private Members

		private Activity rootActivity;
		private object dataContextActivities;
		private bool forImplementation;

		#endregion

		#region Constructors

		public Main_Expressions(Activity rootActivity)
		{
			forImplementation = true;
			if (rootActivity == null)
			{
				throw new ArgumentNullException("rootActivity");
			}
			this.rootActivity = rootActivity;
		}

		#endregion

		#region ICompiledExpressionRoot Members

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
		public object InvokeExpression(
			int expressionId,
			IList<LocationReference> locations,
			ActivityContext activityContext)
		{
			if (dataContextActivities == null)
			{
				dataContextActivities = Main_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(
					rootActivity, forImplementation);
			}
			object result;
			if (expressionId == 0)
			{
				var cachedCompiledDataContext =
					Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 2);
				if (cachedCompiledDataContext[0] == null)
				{
					cachedCompiledDataContext[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext2_ForReadOnly) cachedCompiledDataContext[0];
				result = __dataContext.ValueType___Expr0Get();
			}
			else if (expressionId == 1)
			{
				var cachedCompiledDataContext =
					Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 2);
				if (cachedCompiledDataContext[0] == null)
				{
					cachedCompiledDataContext[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext2_ForReadOnly) cachedCompiledDataContext[0];
				result = __dataContext.ValueType___Expr1Get();
			}
			else if (expressionId == 2)
			{
				var cachedCompiledDataContext =
					Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 2);
				if (cachedCompiledDataContext[1] == null)
				{
					cachedCompiledDataContext[1] = new Main_Expressions_TypedDataContext2(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext2) cachedCompiledDataContext[1];
				result = __dataContext.GetLocation<string>(__dataContext.ValueType___Expr2Get, __dataContext.ValueType___Expr2Set, expressionId, rootActivity, activityContext);
			}
			else if (expressionId == 3)
			{
				var cachedCompiledDataContext =
					Main_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 2);
				if (cachedCompiledDataContext[0] == null)
				{
					cachedCompiledDataContext[0] = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext2_ForReadOnly) cachedCompiledDataContext[0];
				result = __dataContext.ValueType___Expr3Get();
			}
			else
			{
				result = null;
			}
			return result;
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		public object InvokeExpression(int expressionId, IList<Location> locations)
		{
			object result;
			if (expressionId == 0)
			{
				var __dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
				result = __dataContext.ValueType___Expr0Get();
			}
			else if (expressionId == 1)
			{
				var __dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
				result = __dataContext.ValueType___Expr1Get();
			}
			else if (expressionId == 2)
			{
				var __dataContext = new Main_Expressions_TypedDataContext2(locations, true);
				result = __dataContext.GetLocation<string>(__dataContext.ValueType___Expr2Get, __dataContext.ValueType___Expr2Set);
			}
			else if (expressionId == 3)
			{
				var __dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locations, true);
				result = __dataContext.ValueType___Expr3Get();
			}
			else
			{
				result = null;
			}
			return result;
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		public bool CanExecuteExpression(
			Type type,
			string expressionText,
			bool isReference,
			IList<LocationReference> locations,
			ref int expressionId)
		{
			if (!isReference && type == typeof(string) && Operators.CompareString(expressionText,
					"Nothing", false) == 0 &&
			    Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
			{
				expressionId = 0;
				return true;
			}
			if (!isReference && type == typeof(string) && Operators.CompareString(expressionText,
					"Nothing", false) == 0 &&
			    Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
			{
				expressionId = 1;
				return true;
			}
			if (isReference && type == typeof(string) && Operators.CompareString(expressionText,
					"listeVoitures", false) == 0 &&
			    Main_Expressions_TypedDataContext2.Validate(locations, true, 0))
			{
				expressionId = 2;
				return true;
			}
			if (!isReference && type == typeof(object) && Operators.CompareString(expressionText,
					"\"Liste des voitures : \" + listeVoitures", false) == 0 &&
			    Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
			{
				expressionId = 3;
				return true;
			}
			expressionId = -1;
			return false;
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		public IList<string> GetRequiredLocations(int expressionId)
		{
			return new List<string>();
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		public Expression GetExpressionTreeForExpression(
			int expressionId,
			IList<LocationReference> locationReferences)
		{
			Expression result;
			if (expressionId == 0)
			{
				var __dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences);
				result = __dataContext.__Expr0GetTree();
			}
			else if (expressionId == 1)
			{
				var __dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences);
				result = __dataContext.__Expr1GetTree();
			}
			else if (expressionId == 2)
			{
				var __dataContext = new Main_Expressions_TypedDataContext2(locationReferences);
				result = __dataContext.__Expr2GetTree();
			}
			else if (expressionId == 3)
			{
				var __dataContext = new Main_Expressions_TypedDataContext2_ForReadOnly(locationReferences);
				result = __dataContext.__Expr3GetTree();
			}
			else
			{
				result = null;
			}
			return result;
		}

		#endregion

		#region Private Typed Data Context
		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		private class Main_Expressions_TypedDataContext0 : CompiledDataContext
		{
			#region Private Cached Locations Members
			private int locationsOffset;
			// Property Count Member
			private static int expectedLocationsCount;
			#endregion

			#region Constructors
			public Main_Expressions_TypedDataContext0(IList<LocationReference> locations,
				ActivityContext activityContext, bool computelocationsOffset) : base(locations, activityContext)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext0(IList<Location> locations, bool computelocationsOffset)
				: base(locations)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext0(IList<LocationReference> locationReferences)
				: base(locationReferences)
			{
			}
			#endregion

			#region Protected Cached Locations Members
			internal static object GetDataContextActivitiesHelper(Activity compiledRoot, bool forImplementation)
			{
				return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
			}

			internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext,
				Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
			{
				return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
					forImplementation, compiledDataContextCount);
			}

			public virtual void SetLocationsOffset(int locationsOffsetValue)
			{
				locationsOffset = locationsOffsetValue;
			}
			#endregion

			#region Private Cached Locations Members
			public static bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 0)
				{
					return false;
				}
				expectedLocationsCount = 0;

				return true;
			}
			#endregion
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		private class Main_Expressions_TypedDataContext0_ForReadOnly : CompiledDataContext
		{
			#region Private Cached Locations Members
			private int locationsOffset;
			// Property Count Member
			private static int expectedLocationsCount;
			#endregion

			#region Constructors
			public Main_Expressions_TypedDataContext0_ForReadOnly(IList<LocationReference> locations,
				ActivityContext activityContext, bool computelocationsOffset) : base(locations, activityContext)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext0_ForReadOnly(IList<Location> locations, bool computelocationsOffset)
				: base(locations)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext0_ForReadOnly(IList<LocationReference> locationReferences)
				: base(locationReferences)
			{
			}
			#endregion

			#region Protected Cached Locations Members
			internal static object GetDataContextActivitiesHelper(Activity compiledRoot, bool forImplementation)
			{
				return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
			}

			internal static CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext,
				Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
			{
				return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
					forImplementation, compiledDataContextCount);
			}

			public virtual void SetLocationsOffset(int locationsOffsetValue)
			{
				locationsOffset = locationsOffsetValue;
			}
			#endregion

			#region Private Cached Locations Members
			public static bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 0)
				{
					return false;
				}
				expectedLocationsCount = 0;

				return true;
			}
			#endregion
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		private class Main_Expressions_TypedDataContext1 : Main_Expressions_TypedDataContext0
		{
			#region Private Cached Locations Members
			private int locationsOffset;
			// Property Count Member
			private static int expectedLocationsCount;
			#endregion

			#region Constructors
			public Main_Expressions_TypedDataContext1(IList<LocationReference> locations,
				ActivityContext activityContext, bool computelocationsOffset) : base(locations, activityContext, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext1(IList<Location> locations, bool computelocationsOffset)
				: base(locations, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext1(IList<LocationReference> locationReferences)
				: base(locationReferences)
			{
			}
			#endregion

			#region Protected Cached Locations Members
			internal static new CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext,
				Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
			{
				return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
					forImplementation, compiledDataContextCount);
			}

			public virtual new void SetLocationsOffset(int locationsOffsetValue)
			{
				locationsOffset = locationsOffsetValue;
				base.SetLocationsOffset(locationsOffset);
			}
			#endregion

			#region Private Cached Locations Members
			public static new bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 0)
				{
					return false;
				}
				expectedLocationsCount = 0;
				return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset);
			}
			#endregion
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		private class Main_Expressions_TypedDataContext1_ForReadOnly : Main_Expressions_TypedDataContext0_ForReadOnly
		{
			#region Private Cached Locations Members
			private int locationsOffset;
			// Property Count Member
			private static int expectedLocationsCount;
			#endregion

			#region Constructors
			public Main_Expressions_TypedDataContext1_ForReadOnly(IList<LocationReference> locations,
				ActivityContext activityContext, bool computelocationsOffset) : base(locations, activityContext, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext1_ForReadOnly(IList<Location> locations, bool computelocationsOffset)
				: base(locations, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext1_ForReadOnly(IList<LocationReference> locationReferences)
				: base(locationReferences)
			{
			}
			#endregion

			#region Protected Cached Locations Members
			internal static new CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext,
				Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
			{
				return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
					forImplementation, compiledDataContextCount);
			}

			public virtual new void SetLocationsOffset(int locationsOffsetValue)
			{
				locationsOffset = locationsOffsetValue;
				base.SetLocationsOffset(locationsOffset);
			}
			#endregion

			#region Private Cached Locations Members
			public static new bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 0)
				{
					return false;
				}
				expectedLocationsCount = 0;
				return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset);
			}
			#endregion
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		private class Main_Expressions_TypedDataContext2 : Main_Expressions_TypedDataContext1
		{
			#region Private Cached Locations Members
			private int locationsOffset;
			// Property Count Member
			private static int expectedLocationsCount;
			#endregion

			#region Constructors
			public Main_Expressions_TypedDataContext2(IList<LocationReference> locations,
				ActivityContext activityContext, bool computelocationsOffset) : base(locations, activityContext, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext2(IList<Location> locations, bool computelocationsOffset)
				: base(locations, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext2(IList<LocationReference> locationReferences)
				: base(locationReferences)
			{
			}
			#endregion

			#region Protected Cached Locations Members
			protected string listeVoitures
			{
				get { return Conversions.ToString(GetVariableValue(0 + locationsOffset)); }

				set { SetVariableValue(0 + locationsOffset, value); }
			}

			internal static new CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext,
				Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
			{
				return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
					forImplementation, compiledDataContextCount);
			}

			public virtual new void SetLocationsOffset(int locationsOffsetValue)
			{
				locationsOffset = locationsOffsetValue;
				base.SetLocationsOffset(locationsOffset);
			}
			#endregion

			#region Protected Repository Expressions
			internal Expression __Expr2GetTree()
			{
				Expression<Func<string>> __expr2 = () => listeVoitures;
				return RewriteExpressionTree(__expr2);
			}

			[System.Diagnostics.DebuggerHidden]
			public string __Expr2Get()
			{
				return listeVoitures;
			}

			public string ValueType___Expr2Get()
			{
				GetValueTypeValues();
				return __Expr2Get();
			}

			[System.Diagnostics.DebuggerHidden]
			public void __Expr2Set(string value)
			{
				listeVoitures = value;
			}

			public void ValueType___Expr2Set(string value)
			{
				__Expr2Set(value);
				SetValueTypeValues();
			}

			#endregion

			#region Private Cached Locations Members
			public static new bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 1)
				{
					return false;
				}
				if (validateLocationCount)
				{
					offset = locationReferences.Count - 1;
				}
				expectedLocationsCount = 1;
				if (Operators.CompareString(locationReferences[offset + 0].Name, "listeVoitures", false) != 0 ||
				    locationReferences[offset + 0].Type != typeof(string))
				{
					return false;
				}
				return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset);
			}
			#endregion
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		private class Main_Expressions_TypedDataContext2_ForReadOnly : Main_Expressions_TypedDataContext1_ForReadOnly
		{
			#region Private Cached Locations Members
			private int locationsOffset;
			// Property Count Member
			private static int expectedLocationsCount;
			#endregion

			#region Constructors
			public Main_Expressions_TypedDataContext2_ForReadOnly(IList<LocationReference> locations,
				ActivityContext activityContext, bool computelocationsOffset) : base(locations, activityContext, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext2_ForReadOnly(IList<Location> locations, bool computelocationsOffset)
				: base(locations, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext2_ForReadOnly(IList<LocationReference> locationReferences)
				: base(locationReferences)
			{
			}
			#endregion

			#region Protected Cached Locations Members
			protected string listeVoitures
			{
				get { return Conversions.ToString(GetVariableValue(0 + locationsOffset)); }
			}

			internal static new CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, ActivityContext activityContext,
				Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
			{
				return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot,
					forImplementation, compiledDataContextCount);
			}

			public virtual new void SetLocationsOffset(int locationsOffsetValue)
			{
				locationsOffset = locationsOffsetValue;
				base.SetLocationsOffset(locationsOffset);
			}
			#endregion

			#region Protected Repository Expressions
			internal Expression __Expr0GetTree()
			{
				Expression<Func<string>> __expr0 = () => null;
				return RewriteExpressionTree(__expr0);
			}

			[System.Diagnostics.DebuggerHidden]
			public string __Expr0Get()
			{
				return null;
			}

			public string ValueType___Expr0Get()
			{
				GetValueTypeValues();
				return __Expr0Get();
			}

			internal Expression __Expr1GetTree()
			{
				Expression<Func<string>> __expr1 = () => null;
				return RewriteExpressionTree(__expr1);
			}

			[System.Diagnostics.DebuggerHidden]
			public string __Expr1Get()
			{
				return null;
			}

			public string ValueType___Expr1Get()
			{
				GetValueTypeValues();
				return __Expr1Get();
			}

			internal Expression __Expr3GetTree()
			{
				Expression<Func<object>> __expr3 = () => "Liste des voitures : " + listeVoitures;
				return RewriteExpressionTree(__expr3);
			}

			[System.Diagnostics.DebuggerHidden]
			public object __Expr3Get()
			{
				return "Liste des voitures : " + listeVoitures;
			}

			public object ValueType___Expr3Get()
			{
				GetValueTypeValues();
				return __Expr3Get();
			}

			#endregion

			#region Private Cached Locations Members
			public static new bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 1)
				{
					return false;
				}
				if (validateLocationCount)
				{
					offset = locationReferences.Count - 1;
				}
				expectedLocationsCount = 1;
				if (Operators.CompareString(locationReferences[offset + 0].Name, "listeVoitures", false) != 0 ||
				    locationReferences[offset + 0].Type != typeof(string))
				{
					return false;
				}
				return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
			}
			#endregion
		}
		#endregion
	}
}
