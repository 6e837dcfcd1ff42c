// Keyboard.cs の using InTimeShopPAD.StdParts; のための名前空間（型は無い）
namespace InTimeShopPAD.StdParts
{
}
