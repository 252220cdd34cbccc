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
using MongoDB.Driver;
namespace Namespace_dd4vqi8h5b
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
					Main_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 8);
				if (cachedCompiledDataContext[0] == null)
				{
					cachedCompiledDataContext[0] = new Main_Expressions_TypedDataContext3(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext3) cachedCompiledDataContext[0];
				result = __dataContext.GetLocation<string[]>(__dataContext.ValueType___Expr0Get, __dataContext.ValueType___Expr0Set, expressionId, rootActivity, activityContext);
			}
			else if (expressionId == 1)
			{
				var cachedCompiledDataContext =
					Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 8);
				if (cachedCompiledDataContext[1] == null)
				{
					cachedCompiledDataContext[1] = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext3_ForReadOnly) cachedCompiledDataContext[1];
				result = __dataContext.ValueType___Expr1Get();
			}
			else if (expressionId == 2)
			{
				var cachedCompiledDataContext =
					Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 8);
				if (cachedCompiledDataContext[2] == null)
				{
					cachedCompiledDataContext[2] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext4_ForReadOnly) cachedCompiledDataContext[2];
				result = __dataContext.ValueType___Expr2Get();
			}
			else if (expressionId == 3)
			{
				var cachedCompiledDataContext =
					Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 8);
				if (cachedCompiledDataContext[3] == null)
				{
					cachedCompiledDataContext[3] = new Main_Expressions_TypedDataContext4(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext4) cachedCompiledDataContext[3];
				result = __dataContext.GetLocation<int>(__dataContext.ValueType___Expr3Get, __dataContext.ValueType___Expr3Set, expressionId, rootActivity, activityContext);
			}
			else if (expressionId == 4)
			{
				var cachedCompiledDataContext =
					Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 8);
				if (cachedCompiledDataContext[4] == null)
				{
					cachedCompiledDataContext[4] = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext4_ForReadOnly) cachedCompiledDataContext[4];
				result = __dataContext.ValueType___Expr4Get();
			}
			else if (expressionId == 5)
			{
				var cachedCompiledDataContext =
					Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 8);
				if (cachedCompiledDataContext[5] == null)
				{
					cachedCompiledDataContext[5] = new Main_Expressions_TypedDataContext4(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext4) cachedCompiledDataContext[5];
				result = __dataContext.GetLocation<string>(__dataContext.ValueType___Expr5Get, __dataContext.ValueType___Expr5Set, expressionId, rootActivity, activityContext);
			}
			else if (expressionId == 6)
			{
				var cachedCompiledDataContext =
					Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 8);
				if (cachedCompiledDataContext[6] == null)
				{
					cachedCompiledDataContext[6] = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext3_ForReadOnly) cachedCompiledDataContext[6];
				result = __dataContext.ValueType___Expr6Get();
			}
			else if (expressionId == 7)
			{
				var cachedCompiledDataContext =
					Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities,
						activityContext, rootActivity, forImplementation, 8);
				if (cachedCompiledDataContext[7] == null)
				{
					cachedCompiledDataContext[7] = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true);
				}
				var __dataContext = (Main_Expressions_TypedDataContext3_ForReadOnly) cachedCompiledDataContext[7];
				result = __dataContext.ValueType___Expr7Get();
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
				var __dataContext = new Main_Expressions_TypedDataContext3(locations, true);
				result = __dataContext.GetLocation<string[]>(__dataContext.ValueType___Expr0Get, __dataContext.ValueType___Expr0Set);
			}
			else if (expressionId == 1)
			{
				var __dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true);
				result = __dataContext.ValueType___Expr1Get();
			}
			else if (expressionId == 2)
			{
				var __dataContext = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
				result = __dataContext.ValueType___Expr2Get();
			}
			else if (expressionId == 3)
			{
				var __dataContext = new Main_Expressions_TypedDataContext4(locations, true);
				result = __dataContext.GetLocation<int>(__dataContext.ValueType___Expr3Get, __dataContext.ValueType___Expr3Set);
			}
			else if (expressionId == 4)
			{
				var __dataContext = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true);
				result = __dataContext.ValueType___Expr4Get();
			}
			else if (expressionId == 5)
			{
				var __dataContext = new Main_Expressions_TypedDataContext4(locations, true);
				result = __dataContext.GetLocation<string>(__dataContext.ValueType___Expr5Get, __dataContext.ValueType___Expr5Set);
			}
			else if (expressionId == 6)
			{
				var __dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true);
				result = __dataContext.ValueType___Expr6Get();
			}
			else if (expressionId == 7)
			{
				var __dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true);
				result = __dataContext.ValueType___Expr7Get();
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
			if (isReference && type == typeof(string[]) && Operators.CompareString(expressionText,
					"listeBDDMongoDB", false) == 0 &&
			    Main_Expressions_TypedDataContext3.Validate(locations, true, 0))
			{
				expressionId = 0;
				return true;
			}
			if (!isReference && type == typeof(System.Collections.IEnumerable) && Operators.CompareString(expressionText,
					"listeBDDMongoDB", false) == 0 &&
			    Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))
			{
				expressionId = 1;
				return true;
			}
			if (!isReference && type == typeof(int) && Operators.CompareString(expressionText,
					"numeroBDDMongoDB + 1", false) == 0 &&
			    Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0))
			{
				expressionId = 2;
				return true;
			}
			if (isReference && type == typeof(int) && Operators.CompareString(expressionText,
					"numeroBDDMongoDB", false) == 0 &&
			    Main_Expressions_TypedDataContext4.Validate(locations, true, 0))
			{
				expressionId = 3;
				return true;
			}
			if (!isReference && type == typeof(string) && Operators.CompareString(expressionText,
					"affichageListeBDDMongoDB & VbCrLf & \"- \" & currentText", false) == 0 &&
			    Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0))
			{
				expressionId = 4;
				return true;
			}
			if (isReference && type == typeof(string) && Operators.CompareString(expressionText,
					"affichageListeBDDMongoDB", false) == 0 &&
			    Main_Expressions_TypedDataContext4.Validate(locations, true, 0))
			{
				expressionId = 5;
				return true;
			}
			if (!isReference && type == typeof(object) && Operators.CompareString(expressionText,
					"affichageListeBDDMongoDB", false) == 0 &&
			    Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))
			{
				expressionId = 6;
				return true;
			}
			if (!isReference && type == typeof(object) && Operators.CompareString(expressionText,
					"\"Fin du listage du nom des BDD MongoDB\"", false) == 0 &&
			    Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))
			{
				expressionId = 7;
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
				var __dataContext = new Main_Expressions_TypedDataContext3(locationReferences);
				result = __dataContext.__Expr0GetTree();
			}
			else if (expressionId == 1)
			{
				var __dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences);
				result = __dataContext.__Expr1GetTree();
			}
			else if (expressionId == 2)
			{
				var __dataContext = new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences);
				result = __dataContext.__Expr2GetTree();
			}
			else if (expressionId == 3)
			{
				var __dataContext = new Main_Expressions_TypedDataContext4(locationReferences);
				result = __dataContext.__Expr3GetTree();
			}
			else if (expressionId == 4)
			{
				var __dataContext = new Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences);
				result = __dataContext.__Expr4GetTree();
			}
			else if (expressionId == 5)
			{
				var __dataContext = new Main_Expressions_TypedDataContext4(locationReferences);
				result = __dataContext.__Expr5GetTree();
			}
			else if (expressionId == 6)
			{
				var __dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences);
				result = __dataContext.__Expr6GetTree();
			}
			else if (expressionId == 7)
			{
				var __dataContext = new Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences);
				result = __dataContext.__Expr7GetTree();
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
			protected string affichageListeBDDMongoDB
			{
				get { return Conversions.ToString(GetVariableValue(0 + locationsOffset)); }

				set { SetVariableValue(0 + locationsOffset, value); }
			}

			protected int numeroBDDMongoDB
			{
				get { return (int) GetVariableValue(1 + locationsOffset); }

				set { SetVariableValue(1 + locationsOffset, value); }
			}

			protected string[] listeBDDMongoDB
			{
				get { return (string[]) GetVariableValue(2 + locationsOffset); }

				set { SetVariableValue(2 + locationsOffset, value); }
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

			#region Private Cached Locations Members
			public static new bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 3)
				{
					return false;
				}
				if (validateLocationCount)
				{
					offset = locationReferences.Count - 3;
				}
				expectedLocationsCount = 3;
				if (Operators.CompareString(locationReferences[offset + 0].Name, "affichageListeBDDMongoDB", false) != 0 ||
				    locationReferences[offset + 0].Type != typeof(string))
				{
					return false;
				}
				if (Operators.CompareString(locationReferences[offset + 1].Name, "numeroBDDMongoDB", false) != 0 ||
				    locationReferences[offset + 1].Type != typeof(int))
				{
					return false;
				}
				if (Operators.CompareString(locationReferences[offset + 2].Name, "listeBDDMongoDB", false) != 0 ||
				    locationReferences[offset + 2].Type != typeof(string[]))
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
			protected string affichageListeBDDMongoDB
			{
				get { return Conversions.ToString(GetVariableValue(0 + locationsOffset)); }
			}

			protected int numeroBDDMongoDB
			{
				get { return (int) GetVariableValue(1 + locationsOffset); }
			}

			protected string[] listeBDDMongoDB
			{
				get { return (string[]) GetVariableValue(2 + locationsOffset); }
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

			#region Private Cached Locations Members
			public static new bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 3)
				{
					return false;
				}
				if (validateLocationCount)
				{
					offset = locationReferences.Count - 3;
				}
				expectedLocationsCount = 3;
				if (Operators.CompareString(locationReferences[offset + 0].Name, "affichageListeBDDMongoDB", false) != 0 ||
				    locationReferences[offset + 0].Type != typeof(string))
				{
					return false;
				}
				if (Operators.CompareString(locationReferences[offset + 1].Name, "numeroBDDMongoDB", false) != 0 ||
				    locationReferences[offset + 1].Type != typeof(int))
				{
					return false;
				}
				if (Operators.CompareString(locationReferences[offset + 2].Name, "listeBDDMongoDB", false) != 0 ||
				    locationReferences[offset + 2].Type != typeof(string[]))
				{
					return false;
				}
				return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
			}
			#endregion
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		private class Main_Expressions_TypedDataContext3 : Main_Expressions_TypedDataContext2
		{
			#region Private Cached Locations Members
			private int locationsOffset;
			// Property Count Member
			private static int expectedLocationsCount;
			#endregion

			#region Constructors
			public Main_Expressions_TypedDataContext3(IList<LocationReference> locations,
				ActivityContext activityContext, bool computelocationsOffset) : base(locations, activityContext, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext3(IList<Location> locations, bool computelocationsOffset)
				: base(locations, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext3(IList<LocationReference> locationReferences)
				: base(locationReferences)
			{
			}
			#endregion

			#region Protected Cached Locations Members
			protected MongoClient MongoClient
			{
				get { return (MongoClient) GetVariableValue(3 + locationsOffset); }

				set { SetVariableValue(3 + locationsOffset, value); }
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
				Expression<Func<string[]>> __expr0 = () => listeBDDMongoDB;
				return RewriteExpressionTree(__expr0);
			}

			[System.Diagnostics.DebuggerHidden]
			public string[] __Expr0Get()
			{
				return listeBDDMongoDB;
			}

			public string[] ValueType___Expr0Get()
			{
				GetValueTypeValues();
				return __Expr0Get();
			}

			[System.Diagnostics.DebuggerHidden]
			public void __Expr0Set(string[] value)
			{
				listeBDDMongoDB = value;
			}

			public void ValueType___Expr0Set(string[] value)
			{
				__Expr0Set(value);
				SetValueTypeValues();
			}

			#endregion

			#region Private Cached Locations Members
			public static new bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 4)
				{
					return false;
				}
				if (validateLocationCount)
				{
					offset = locationReferences.Count - 4;
				}
				expectedLocationsCount = 4;
				if (Operators.CompareString(locationReferences[offset + 3].Name, "MongoClient", false) != 0 ||
				    locationReferences[offset + 3].Type != typeof(MongoClient))
				{
					return false;
				}
				return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset);
			}
			#endregion
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		private class Main_Expressions_TypedDataContext3_ForReadOnly : Main_Expressions_TypedDataContext2_ForReadOnly
		{
			#region Private Cached Locations Members
			private int locationsOffset;
			// Property Count Member
			private static int expectedLocationsCount;
			#endregion

			#region Constructors
			public Main_Expressions_TypedDataContext3_ForReadOnly(IList<LocationReference> locations,
				ActivityContext activityContext, bool computelocationsOffset) : base(locations, activityContext, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext3_ForReadOnly(IList<Location> locations, bool computelocationsOffset)
				: base(locations, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext3_ForReadOnly(IList<LocationReference> locationReferences)
				: base(locationReferences)
			{
			}
			#endregion

			#region Protected Cached Locations Members
			protected MongoClient MongoClient
			{
				get { return (MongoClient) GetVariableValue(3 + locationsOffset); }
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
			internal Expression __Expr1GetTree()
			{
				Expression<Func<System.Collections.IEnumerable>> __expr1 = () => listeBDDMongoDB;
				return RewriteExpressionTree(__expr1);
			}

			[System.Diagnostics.DebuggerHidden]
			public System.Collections.IEnumerable __Expr1Get()
			{
				return listeBDDMongoDB;
			}

			public System.Collections.IEnumerable ValueType___Expr1Get()
			{
				GetValueTypeValues();
				return __Expr1Get();
			}

			internal Expression __Expr6GetTree()
			{
				Expression<Func<object>> __expr6 = () => affichageListeBDDMongoDB;
				return RewriteExpressionTree(__expr6);
			}

			[System.Diagnostics.DebuggerHidden]
			public object __Expr6Get()
			{
				return affichageListeBDDMongoDB;
			}

			public object ValueType___Expr6Get()
			{
				GetValueTypeValues();
				return __Expr6Get();
			}

			internal Expression __Expr7GetTree()
			{
				Expression<Func<object>> __expr7 = () => "Fin du listage du nom des BDD MongoDB";
				return RewriteExpressionTree(__expr7);
			}

			[System.Diagnostics.DebuggerHidden]
			public object __Expr7Get()
			{
				return "Fin du listage du nom des BDD MongoDB";
			}

			public object ValueType___Expr7Get()
			{
				GetValueTypeValues();
				return __Expr7Get();
			}

			#endregion

			#region Private Cached Locations Members
			public static new bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 4)
				{
					return false;
				}
				if (validateLocationCount)
				{
					offset = locationReferences.Count - 4;
				}
				expectedLocationsCount = 4;
				if (Operators.CompareString(locationReferences[offset + 3].Name, "MongoClient", false) != 0 ||
				    locationReferences[offset + 3].Type != typeof(MongoClient))
				{
					return false;
				}
				return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset);
			}
			#endregion
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		private class Main_Expressions_TypedDataContext4 : Main_Expressions_TypedDataContext3
		{
			#region Private Cached Locations Members
			private int locationsOffset;
			// Property Count Member
			private static int expectedLocationsCount;
			#endregion

			#region Constructors
			public Main_Expressions_TypedDataContext4(IList<LocationReference> locations,
				ActivityContext activityContext, bool computelocationsOffset) : base(locations, activityContext, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext4(IList<Location> locations, bool computelocationsOffset)
				: base(locations, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext4(IList<LocationReference> locationReferences)
				: base(locationReferences)
			{
			}
			#endregion

			#region Protected Cached Locations Members
			protected object currentText
			{
				get { return (object) GetVariableValue(4 + locationsOffset); }

				set { SetVariableValue(4 + locationsOffset, value); }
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
			internal Expression __Expr3GetTree()
			{
				Expression<Func<int>> __expr3 = () => numeroBDDMongoDB;
				return RewriteExpressionTree(__expr3);
			}

			[System.Diagnostics.DebuggerHidden]
			public int __Expr3Get()
			{
				return numeroBDDMongoDB;
			}

			public int ValueType___Expr3Get()
			{
				GetValueTypeValues();
				return __Expr3Get();
			}

			[System.Diagnostics.DebuggerHidden]
			public void __Expr3Set(int value)
			{
				numeroBDDMongoDB = value;
			}

			public void ValueType___Expr3Set(int value)
			{
				__Expr3Set(value);
				SetValueTypeValues();
			}

			internal Expression __Expr5GetTree()
			{
				Expression<Func<string>> __expr5 = () => affichageListeBDDMongoDB;
				return RewriteExpressionTree(__expr5);
			}

			[System.Diagnostics.DebuggerHidden]
			public string __Expr5Get()
			{
				return affichageListeBDDMongoDB;
			}

			public string ValueType___Expr5Get()
			{
				GetValueTypeValues();
				return __Expr5Get();
			}

			[System.Diagnostics.DebuggerHidden]
			public void __Expr5Set(string value)
			{
				affichageListeBDDMongoDB = value;
			}

			public void ValueType___Expr5Set(string value)
			{
				__Expr5Set(value);
				SetValueTypeValues();
			}

			#endregion

			#region Private Cached Locations Members
			public static new bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 5)
				{
					return false;
				}
				if (validateLocationCount)
				{
					offset = locationReferences.Count - 5;
				}
				expectedLocationsCount = 5;
				if (Operators.CompareString(locationReferences[offset + 4].Name, "currentText", false) != 0 ||
				    locationReferences[offset + 4].Type != typeof(object))
				{
					return false;
				}
				return Main_Expressions_TypedDataContext3.Validate(locationReferences, false, offset);
			}
			#endregion
		}

		[GeneratedCode("UiPath.Workflow", "6.0.0.0")]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		private class Main_Expressions_TypedDataContext4_ForReadOnly : Main_Expressions_TypedDataContext3_ForReadOnly
		{
			#region Private Cached Locations Members
			private int locationsOffset;
			// Property Count Member
			private static int expectedLocationsCount;
			#endregion

			#region Constructors
			public Main_Expressions_TypedDataContext4_ForReadOnly(IList<LocationReference> locations,
				ActivityContext activityContext, bool computelocationsOffset) : base(locations, activityContext, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext4_ForReadOnly(IList<Location> locations, bool computelocationsOffset)
				: base(locations, false)
			{
				if (computelocationsOffset) SetLocationsOffset(locations.Count - expectedLocationsCount);
			}

			public Main_Expressions_TypedDataContext4_ForReadOnly(IList<LocationReference> locationReferences)
				: base(locationReferences)
			{
			}
			#endregion

			#region Protected Cached Locations Members
			protected object currentText
			{
				get { return (object) GetVariableValue(4 + locationsOffset); }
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
				Expression<Func<int>> __expr2 = () => numeroBDDMongoDB + 1;
				return RewriteExpressionTree(__expr2);
			}

			[System.Diagnostics.DebuggerHidden]
			public int __Expr2Get()
			{
				return numeroBDDMongoDB + 1;
			}

			public int ValueType___Expr2Get()
			{
				GetValueTypeValues();
				return __Expr2Get();
			}

			internal Expression __Expr4GetTree()
			{
				Expression<Func<string>> __expr4 = () => affichageListeBDDMongoDB + Microsoft.VisualBasic.Constants.vbCrLf + "- " + Conversions.ToString(currentText);
				return RewriteExpressionTree(__expr4);
			}

			[System.Diagnostics.DebuggerHidden]
			public string __Expr4Get()
			{
				return affichageListeBDDMongoDB + Microsoft.VisualBasic.Constants.vbCrLf + "- " + Conversions.ToString(currentText);
			}

			public string ValueType___Expr4Get()
			{
				GetValueTypeValues();
				return __Expr4Get();
			}

			#endregion

			#region Private Cached Locations Members
			public static new bool Validate(IList<LocationReference> locationReferences,
				bool validateLocationCount, int offset)
			{
				if (validateLocationCount && locationReferences.Count < 5)
				{
					return false;
				}
				if (validateLocationCount)
				{
					offset = locationReferences.Count - 5;
				}
				expectedLocationsCount = 5;
				if (Operators.CompareString(locationReferences[offset + 4].Name, "currentText", false) != 0 ||
				    locationReferences[offset + 4].Type != typeof(object))
				{
					return false;
				}
				return Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, false, offset);
			}
			#endregion
		}

		#endregion
	}
}
