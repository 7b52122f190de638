/*
 * Three COM-visible enumerations name the rules for combining or splitting field values: a merge
 * set and a split set for field info, and a separate merge set for field maps. Each member has an
 * explicit integer, and that integer is what crosses the COM boundary.
 */
using System;
using System.Runtime.InteropServices;

using ESRI.ArcGIS;
using ESRI.ArcGIS.Geometry;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Geodatabase;
#pragma warning disable 1591

namespace ESRI.ArcGIS.Geoprocessing
{
	[Guid("aa4a4bc8-16e1-4cd9-a668-c6d0f196f3a8")]
	public enum esriGPFieldInfoMergeRule
	{
		esriGPFieldInfoMergeRuleNone = 0,
		esriGPFieldInfoMergeRuleMinimum = 1,
		esriGPFieldInfoMergeRuleMaximum = 2,
		/// <summary>
		/// Median is 3 here but 5 in esriGPFieldMapMergeRule, so casting one merge enum to the
		/// other through int does not keep the rule.
		/// </summary>
		esriGPFieldInfoMergeRuleMedian = 3,
		esriGPFieldInfoMergeRuleMean = 4,
		esriGPFieldInfoMergeRuleStandard = 5,
		esriGPFieldInfoMergeRuleDeviation = 6,
		esriGPFieldInfoMergeRuleSum = 7
	}

	[Guid("6b44e467-b675-4898-927c-2ddc546ddd4f")]
	public enum esriGPFieldInfoSplitRule
	{
		esriGPFieldInfoSplitRuleNone = 0,
		esriGPFieldInfoSplitRuleRatio = 1
	}

	[Guid("ab1be7e9-310a-406a-84ca-ef64bd232481")]
	public enum esriGPFieldMapMergeRule
	{
		esriGPFieldMapMergeRuleNone = 0,
		esriGPFieldMapMergeRuleMinimum = 1,
		esriGPFieldMapMergeRuleMaximum = 2,
		esriGPFieldMapMergeRuleStandardDeviation = 3,
		esriGPFieldMapMergeRuleMean = 4,
		esriGPFieldMapMergeRuleMedian = 5,
		esriGPFieldMapMergeRuleSum = 6,
		esriGPFieldMapMergeRuleJoin = 7,
		esriGPFieldMapMergeRuleFirst = 8,
		esriGPFieldMapMergeRuleLast = 9
	}
}

#pragma warning restore 1591
