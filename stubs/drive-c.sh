#!/usr/bin/env bash
# Stand-in for drive C: of Windows, laid out in the working folder for the group names given:
#   bash stubs/drive-c.sh GROUP...
# The program uses fixed paths under C:\PresentationPlanner and lower-cases some of them, as
# Windows does not care about case. Under Mono with MONO_IOMAP=all, backslashes become slashes,
# C: stays a folder and case counts; Image.FromFile and Image.Save use the literal name with its
# backslashes, and so do File.Copy and FileStream where a file of that name exists (a link to a
# missing file counts). So the real folders and files are in lower case, and every other spelling
# that the program uses, literal names included, is a link to them. Each group's folder is made,
# as the registration page would.
set -e
export LC_ALL=C.UTF-8
photo="$(dirname "$0")/../src/Photo/no image.jpg"
mkdir -p c:/presentationplanner/program/photo c:/presentationplanner/data
cp "$photo" "c:/presentationplanner/program/photo/no image.jpg"
ln -sfn c: C:
ln -sfn presentationplanner c:/PresentationPlanner
ln -sfn program c:/presentationplanner/Program
ln -sfn data c:/presentationplanner/Data
ln -sfn photo c:/presentationplanner/program/Photo
ln -sfn "c:/presentationplanner/program/photo/no image.jpg" 'C:\PresentationPlanner\Program\Photo\no image.jpg'
for group in "$@"; do
   dir="c:/presentationplanner/data/${group,,}"
   mkdir -p "$dir"
   [ "$group" = "${group,,}" ] || ln -sfn "${group,,}" "c:/presentationplanner/data/$group"
   for name in Form5_message1.txt Form5_message2.txt Form5_image{1..6}.jpg Form6_image{1..6}.jpg; do
      ln -sfn "${name,,}" "$dir/$name"
      ln -sfn "$dir/${name,,}" "C:\\PresentationPlanner\\Data\\$group\\$name"
   done
done
