// Keyboard.cs の using PrcCmmn; のための名前空間（型は無い）
namespace PrcCmmn
{
}
