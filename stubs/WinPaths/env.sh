# Stand-in for Windows paths under Mono (see winpaths.c). Sourced before mono runs the program or
# its tests: builds the library when needed and loads it into every mono started afterwards.
winpaths_dir=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
winpaths_lib=$winpaths_dir/bin/libwinpaths.so
if [ ! -f "$winpaths_lib" ] || [ "$winpaths_dir/winpaths.c" -nt "$winpaths_lib" ]; then
    mkdir -p "$winpaths_dir/bin"
    gcc -shared -fPIC -O2 -o "$winpaths_lib" "$winpaths_dir/winpaths.c" -ldl || return 1
fi
export LD_PRELOAD=$winpaths_lib MONO_IOMAP=all
export WINPATHS_ROOT=${WINPATHS_ROOT:-/var/lib/winpaths}
# The program was made for Japanese Windows (ANSI code page 932): VB's Asc, on which Cls_WebData's
# character check relies, gives the Shift-JIS codes it tests only under a Japanese culture.
export LANG=ja_JP.UTF-8
