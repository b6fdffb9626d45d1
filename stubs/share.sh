#!/usr/bin/env bash
# Stands in for the Windows admin shares (\\PC\C$\...) and the local C: drive (README).
# Usage: share.sh WORKDIR. Makes WORKDIR the stand-in share: for every file and directory of each
# stand-in PC's tree stubs/network/<PC>/files/C/, one entry named by the path the program asks for,
# \\<PC>\C$\dir\file (the name in capitals and in small letters, and its address from
# stubs/network/hosts), and C:\dir\file for the local PC
# (stubs/network/local). On Linux such a path is one name in the working directory. A file entry is
# a hard link (a copy across file systems); a directory entry, also under its name with a trailing
# backslash, is a link to the directory, so it holds the directory's own files and folders.
# Entries from an earlier run are made anew; nothing else in WORKDIR is touched.
set -e
net=$(cd "$(dirname "$0")/network" && pwd)
work=${1:?usage: share.sh WORKDIR}
mkdir -p "$work"
cd "$work"
find . -maxdepth 1 \( -name '\\\\*' -o -name 'C:\\*' \) -exec rm -rf {} +
for root in "$net"/*/files/C; do
  [ -d "$root" ] || continue
  pc=$(basename "$(dirname "$(dirname "$root")")")
  drives=("\\\\$pc\\C\$" "\\\\${pc,,}\\C\$")
  ip=$(awk -v pc="$pc" '$1 == pc {print $2}' "$net/hosts")
  [ -n "$ip" ] && drives+=("\\\\$ip\\C\$")
  [ "$pc" = "$(cat "$net/local")" ] && drives+=("C:")
  (cd "$root" && find . -mindepth 1) | while read -r rel; do
    rel=${rel#./}
    for d in "${drives[@]}"; do
      name="$d\\${rel//\//\\}"
      if [ -d "$root/$rel" ]; then
        ln -sfn "$root/$rel" "$name"
        ln -sfn "$root/$rel" "$name\\"
      else
        ln -f "$root/$rel" "$name" 2>/dev/null || cp -p "$root/$rel" "$name"
      fi
    done
  done
done
