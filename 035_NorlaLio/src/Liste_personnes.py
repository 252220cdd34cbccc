# Lists the persons of the page "Table des 'personnes'" (a table of NOM, Prénom, Age, Sexe under a
# header row) and writes them to personnes.json as [{"nom", "prenom", "age", "genre"}, ...].
# The page is read from the address in the setting PERSONNES_URL (a URL or a file), by default the
# file personnes.html of the current folder.
import json
import os
import urllib.request
from html.parser import HTMLParser


class TableauPersonnes(HTMLParser):
    def __init__(self):
        super().__init__()
        self.lignes, self.ligne, self.cellule = [], None, None

    def handle_starttag(self, tag, attrs):
        if tag == "tr":
            self.fin_ligne()
            self.ligne = []
        elif tag == "td" and self.ligne is not None:
            self.cellule = ""

    def handle_endtag(self, tag):
        if tag == "td" and self.cellule is not None:
            self.ligne.append(self.cellule.strip())
            self.cellule = None
        elif tag in ("tr", "table"):
            self.fin_ligne()

    def handle_data(self, data):
        if self.cellule is not None:
            self.cellule += data

    def fin_ligne(self):
        if self.ligne:
            self.lignes.append(self.ligne)
        self.ligne = None


adresse = os.environ.get("PERSONNES_URL", "personnes.html")
if "://" in adresse:
    with urllib.request.urlopen(adresse) as reponse:
        page = reponse.read().decode("utf-8")
else:
    with open(adresse, encoding="utf-8") as fichier:
        page = fichier.read()

tableau = TableauPersonnes()
tableau.feed(page)
personnes = [{"nom": l[0], "prenom": l[1], "age": int(l[2]), "genre": l[3]} for l in tableau.lignes[1:] if len(l) >= 4]
with open("personnes.json", "w", encoding="utf-8") as fichier:
    json.dump(personnes, fichier, ensure_ascii=False, indent=2)
