#!/bin/sh
# Lays out a fresh stand-in PC in the new folder $1 from stubs/pc: the drive folders C:, D: and E:, at the root a link
# for each path under them, named with its Windows spelling, and taskkill where the program's Shell finds it.
set -e
mkdir "$1"
cp -R "$(dirname "$0")/pc/." "$1"
cd "$1"
find [A-Z]: -mindepth 1 | while read -r path; do ln -s "$path" "$(printf %s "$path" | tr / '\\')"; done
ln -s 'C:/Windows/System32/taskkill.exe' taskkill
