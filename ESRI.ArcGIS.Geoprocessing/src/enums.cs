/*
 * Declares five integer enumerations for geoprocessing. They cover model diagram node kinds and
 * shapes, random number generator and distribution choices, and raster distribution kinds. Each
 * type carries a fixed GUID through GuidAttribute from System.Runtime.InteropServices, which gives
 * it a stable identity when exposed to COM. Every member has an explicit value, and each enum
 * counts up from zero without gaps, so a stored or marshalled integer maps straight to one member.
 */
using System.Runtime.InteropServices;
namespace ESRI.ArcGIS.Geoprocessing
{
/// <summary>
/// Changing this GUID gives the enum a different COM identity, so it must stay as written.
/// </summary>
[Guid("0F8A8625-4B1B-485D-8077-57232A83D38D")]
  public enum esriModelDiagramNodeType
  {
    /// <summary>
    /// Values travel as plain integers, so renumbering or reordering members changes what existing
    /// callers and stored values mean.
    /// </summary>
    esriModelDiagramNodeTypeDataset                                = 0,
    esriModelDiagramNodeTypeConstant                               = 1,
    esriModelDiagramNodeTypeDerivedDataset                         = 2,
    esriModelDiagramNodeTypeDerivedConstant                        = 3,
    esriModelDiagramNodeTypeTool                                   = 4,
    esriModelDiagramNodeTypeLabel                                  = 5,
  }
[Guid("36155BE3-395D-48B0-80F4-05CA3500ED90")]
  public enum esriModelDiagramNodeShape
  {
    /// <summary>
    /// Members run 0 through 14 with no gaps, so a new shape added at 15 keeps every existing value
    /// valid.
    /// </summary>
    esriModelDiagramNodeShapeRectangle                             = 0,
    esriModelDiagramNodeShapeRoundedRectangle                      = 1,
    esriModelDiagramNodeShapeEllipse                               = 2,
    esriModelDiagramNodeShapePentagon                              = 3,
    esriModelDiagramNodeShapeHexagon1                              = 4,
    esriModelDiagramNodeShapeHexagon2                              = 5,
    esriModelDiagramNodeShapeOctagon                               = 6,
    esriModelDiagramNodeShapeTriangle                              = 7,
    esriModelDiagramNodeShapeTriangleDown                          = 8,
    esriModelDiagramNodeShapeTriangleLeft                          = 9,
    esriModelDiagramNodeShapeTriangleRight                         = 10,
    esriModelDiagramNodeShapeDiamond                               = 11,
    esriModelDiagramNodeShapeParallelogram                         = 12,
    esriModelDiagramNodeShapeStar                                  = 13,
    esriModelDiagramNodeShapeCross                                 = 14,
  }
[Guid("2C16A4EB-2F34-42E9-99DC-555ECBA9998F")]
  public enum esriRandomNumberGeneratorType
  {
    /// <summary>
    /// An integer outside 0 to 2 still casts to this enum without error, so code reading raw values
    /// should check them with Enum.IsDefined.
    /// </summary>
    esriRNGStandardCRand                                           = 0,
    esriRNGAlgorithmACM599                                         = 1,
    esriRNGMersenneTwister                                         = 2,
  }
[Guid("2EF71D1F-18FE-46C9-BDAF-EDD8536CB687")]
  public enum esriRandomDistributionType
  {
    /// <summary>
    /// Zero is None, which is also what an uninitialized field of this enum type holds.
    /// </summary>
    esriRandDistributionNone                                       = 0,
    esriRandDistributionUniform                                    = 1,
    esriRandDistributionUniformInteger                             = 2,
    esriRandDistributionNormal                                     = 3,
    esriRandDistributionExponential                                = 4,
    esriRandDistributionPoisson                                    = 5,
    esriRandDistributionGamma                                      = 6,
    esriRandDistributionBinomial                                   = 7,
    esriRandDistributionGeometric                                  = 8,
    esriRandDistributionNegativeBinomial                           = 9,
  }
[Guid("7E63DED4-253B-427C-A041-A5F06F141466")]
  public enum esriRasterDistributionEnum
  {
    /// <summary>
    /// Zero is the invalid member, so a default-initialized field reads as invalid rather than as a
    /// real distribution.
    /// </summary>
    esriRasterInvalidDistribution                                  = 0,
    esriRasterIntegerConstant                                      = 1,
    esriRasterFloatConstant                                        = 2,
    esriRasterNormalDistribution                                   = 3,
    esriRasterRandomDistribution                                   = 4,
  }
}
