#!/bin/bash
# Builds the stand-in for the controller's core (fzstub.c) into the folder $1 as libfzstub.so, and
# writes beside each assembly that declares natives a Mono dllmap .config that maps the core's DLL
# names (any case) onto it.
set -e -o pipefail
OUT="${1:?usage: stubs/build.sh <output folder>}"
mkdir -p "$OUT"
cd "$(dirname "$0")"
gcc -shared -fPIC -O2 -Wall -fvisibility=hidden -o "$OUT/libfzstub.so" fzstub.c -ldl -lpthread
for assembly in FZ_FormBase ProcItemForm FZ_PanDAForm FZ_PanDASupport; do
  cat > "$OUT/$assembly.dll.config" <<XML
<configuration>
  <dllmap dll="i:FZ-VBSupport.dll" target="libfzstub.so"/>
  <dllmap dll="i:FZ-SharedData.dll" target="libfzstub.so"/>
  <dllmap dll="i:ParallelAPI.dll" target="libfzstub.so"/>
  <dllmap dll="i:kernel32.dll" target="libfzstub.so"/>
  <dllmap dll="i:CoreDLL.dll" target="libfzstub.so"/>
</configuration>
XML
done
